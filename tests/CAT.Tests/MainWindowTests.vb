''' <summary>
''' Drives the main window through the Answering helper, which passes each form that appears to a
''' callback while an action runs and, in the first test, also collects captions into a list. Each
''' test sets My.Settings first because the window reads them when it starts, so each case fixes the
''' EULA flag, refresh switches and intervals it depends on. The EULA case depends on order:
''' settings are reloaded after the window closes, which proves the agreement was saved and not just
''' held in memory.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsTheEulaUntilAgreedAndRemembersDoNotShow()
        My.Settings.DisableEULA = False
        Dim captions As New List(Of String)
        Dim eulaShown = 0
        Answering(Sub(form)
                      Dim eula = TryCast(form, frmEULA)
                      If eula Is Nothing Then Return
                      eulaShown += 1
                      ' The first showing clicks Agree with the box unchecked, which produces the
                      ' one caption; only the second showing, after a caption is recorded, checks
                      ' both boxes, so eulaShown ends at 2.
                      If captions.Count > 0 Then
                          eula.chkEULAAgree.Checked = True
                          eula.chkDisableEULA.Checked = True
                      End If
                      eula.btnEULAAgree.PerformClick()
                  End Sub,
                  Sub() Forms.frmMain.Show(), captions)

        Assert.Equal({"Agree checkbox must be checked"}, captions)
        Assert.Equal(2, eulaShown)
        Assert.True(Forms.frmMain.Visible)
        Forms.frmMain.Close()
        My.Settings.Reload()
        Assert.True(My.Settings.DisableEULA)
        Assert.Equal("yyyy-MM-dd HH:mm:ss", My.Settings.CS_DateTimeFormat)

        ' With DisableEULA now saved as True, a new start must show no EULA; any EULA that did
        ' appear is hidden so the run is not held up, and the count staying at 2 proves none was
        ' shown.
        Answering(Sub(form) If TypeOf form Is frmEULA Then eulaShown += 1 : form.Hide(),
                  Sub() Forms.frmMain.Show())
        Assert.Equal(2, eulaShown)
        Forms.frmMain.Close()
    End Sub

    <Fact>
    Public Sub MainWindowButtonsOpenSettingsRemoteViewerAndAbout()
        My.Settings.DisableEULA = True
        My.Settings.PlayerListRefreshEnabled = False
        My.Settings.ServerInstallPath = ""
        Dim opened As New List(Of String)
        Dim aboutTitle = ""
        Answering(Sub(form)
                      If TypeOf form Is frmMain Then Return
                      opened.Add(form.Name)
                      If TypeOf form Is frmAbout Then aboutTitle = form.Text
                      form.Close()
                  End Sub,
                  Sub()
                      Forms.frmMain.Show()
                      Forms.frmMain.tsbSettings.PerformClick()
                      Forms.frmMain.tsbAbout.PerformClick()
                      Forms.frmMain.tsbRemoteViewer.PerformClick()
                      ' Messages are pumped until three forms have reported or five seconds pass,
                      ' so a form that appears only after queued messages run is still counted,
                      ' and a missing one fails the order assertion below.
                      Dim waited = Stopwatch.StartNew()
                      Do While opened.Count < 3 AndAlso waited.ElapsedMilliseconds < 5000
                          Application.DoEvents()
                      Loop
                  End Sub)
        Forms.frmMain.Close()

        Assert.Equal({"frmSettings", "frmAbout", "frmRemoteViewer"}, opened)
        ' The expected title is built from the assembly's informational version, so the test still
        ' passes when the version changes.
        Dim version = GetType(frmAbout).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False).Cast(Of Reflection.AssemblyInformationalVersionAttribute)().Single().InformationalVersion
        Assert.Equal("About Conan Admin Tool CAT v" & version, aboutTitle)
    End Sub

    <Fact>
    Public Sub ReloadValuesTurnsSavedMinutesAndSecondsIntoTheMainWindowTimers()
        My.Settings.CS_StartWithWindows = False
        My.Settings.CS_UpdateCheckMinutes = 30
        My.Settings.CS_UpdateCheckEnabled = True
        My.Settings.HealthCheckInterval = 2
        My.Settings.HealthCheckEnabled = False
        My.Settings.CS_PlayerListRefreshInterval = 20
        My.Settings.CS_PlayerListRefreshEnabled = True
        My.Settings.CS_PlayerChatRefreshInterval = 40
        My.Settings.CS_PlayerChatRefreshEnabled = False

        settings.ReloadValues()

        Dim main = Forms.frmMain
        Try
            ' Update-check and health-check values are in minutes and the two refresh values are
            ' in seconds: 30 min gives 30*60*1000 = 1800000 ms, 2 min gives 120000, 20 s gives
            ' 20000 and 40 s gives 40000.
            Assert.Equal({1800000, 120000, 20000, 40000}, {main.tmrUpdateCheck.Interval, main.tmrHealthCheck.Interval, main.tmrPlayerListUpdate.Interval, main.tmrPlayerChatUpdate.Interval})
            Assert.Equal({True, False, True, False}, {main.tmrUpdateCheck.Enabled, main.tmrHealthCheck.Enabled, main.tmrPlayerListUpdate.Enabled, main.tmrPlayerChatUpdate.Enabled})
        Finally
            ' Disposing the default instance makes the next use of Forms.frmMain build a fresh
            ' window.
            main.Dispose()
        End Try
    End Sub
End Class
