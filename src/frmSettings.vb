' Shows the application's saved settings and the server's INI settings in one form, and writes
' both back. On load, combo boxes get preset indexes, the saved settings fill the controls, the
' default and live server INI files under the install folder are merged, and then the INI values
' are shown. Saving runs SaveSettings and SaveINISettings, redisplays both sets and calls
' settings.ReloadValues last. GetINIValue reads one INI key and falls back to a default.
Imports System.Collections.Specialized

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    Private Sub tsbSaveSettings_Click(sender As Object, e As EventArgs) Handles tsbSaveSettings.Click
        ' Called with no argument, so the confirmation flag keeps its default of True.
        Me.SaveAllSettings
    End Sub

    ''' <summary>
    ''' The writes run before the redisplay calls, so DisplaySettings refills the controls from the
    ''' values that were just saved.
    ''' </summary>
    Private Sub SaveAllSettings(Optional ShowConfirmation As Boolean = True)
        Me.SaveSettings
        Me.SaveINISettings(ShowConfirmation)
        Me.DisplaySettings
        Me.DisplayINISettings()
        settings.ReloadValues
    End Sub

    Private Sub frmSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These indexes are set before the display calls below, so if a display routine assigns
        ' one of these combos, its value replaces the preset.
        cmbNPCMindReading.SelectedIndex = 0
        cmbNudityLevel.SelectedIndex = 1
        cmbServerCommunity.SelectedIndex = 2
        cmbPathFollowingAvoidanceMode.SelectedIndex = 1
        cmbServerRegion.SelectedIndex = 1
        cmbLQAVPMethod.SelectedIndex = 2
        cmbServerVoiceChat.SelectedIndex = 1
        Me.DisplaySettings()
        ' Both paths are built from the install folder that DisplaySettings has just filled in.
        settings.MergeINIFiles(txtServerInstallFolder.Text & "\ConanSandbox\Config\DefaultServerSettings.ini", txtServerInstallFolder.Text & "\ConanSandbox\Saved\Config\WindowsServer\ServerSettings.ini")
        Me.DisplayINISettings()
    End Sub

    Private Sub DisplaySettings()
        ' All the assignments share one Try, so the first failure stops the rest of the controls
        ' from being filled. For example, a NumericUpDown value outside its Minimum and Maximum
        ' raises ArgumentOutOfRangeException, which is logged here and not raised further.
        Try
            txtSteamCMDFolder.Text = My.Settings.SteamCMDPath
            txtServerInstallFolder.Text = My.Settings.ServerInstallPath
            txtServerExeFile.Text = My.Settings.ServerEXEFile
            chkUpgradeValidateFiles.Checked = My.Settings.UpgradeValidateFiles
            chkMin2Tray.Checked = My.Settings.CS_Min2Tray
            chkStartWithWindows.Checked = My.Settings.CS_StartWithWindows
            chkUpdateCheckEnabled.Checked = My.Settings.CS_UpdateCheckEnabled
            nudUpdateCheckMinutes.Value = My.Settings.CS_UpdateCheckMinutes
            chkUpdateCheckImmediate.Checked = My.Settings.CS_UpdateCheckImmediate
            chkHealthCheckEnabled.Checked = My.Settings.HealthCheckEnabled
            nudHealthCheckInterval.Value = My.Settings.HealthCheckInterval
            chkServerParamNoSteamClient.Checked = My.Settings.ServerParamNoSteamClient
            chkServerParamLog.Checked = My.Settings.ServerParamLog
            chkServerParamGame.Checked = My.Settings.ServerParamGame
            chkServerParamServer.Checked = My.Settings.ServerParamServer
            chkServerParamListen.Checked = My.Settings.ServerParamListen
            chkPlayerListAutoRefresh.Checked = My.Settings.CS_PlayerListRefreshEnabled
            nudPlayerListRefreshInterval.Value = My.Settings.CS_PlayerListRefreshInterval
            chkPlayerChatAutoRefresh.Checked = My.Settings.CS_PlayerChatRefreshEnabled
            nudPlayerChatRefreshInterval.Value = My.Settings.CS_PlayerChatRefreshInterval
            cmbPlayerListDefault.Text = My.Settings.CS_PlayerFilterDefault
            chkCATUpdateOnStartEnabled.Checked = My.Settings.CS_CATUpdateCheckOnStartEnabled
            chkCATAlphaUpdateOnStartEnabled.Checked = My.Settings.CS_CATAlphaUpdateCheckOnStartEnabled
            txtDateTimeFormat.Text = My.Settings.CS_DateTimeFormat
            txtDateFormat.Text = My.Settings.CS_DateFormat
            txtTimeFormat.Text = My.Settings.CS_TimeFormat
        Catch ex As Exception
            utils.CATLog("Error Reading Local Settings",True)
            utils.LogException(ex)
        End Try
    End Sub

    Friend Function GetINIValue(nvc As NameValueCollection, KeyName As String, DefaultValue As Object) As String
        Dim stringValue As String = "" 'Set a return value
        ' AllKeys.Contains compares keys case-sensitively, so a key stored as "maxplayers" does
        ' not match "MaxPlayers" and the default is returned.
        If nvc.AllKeys.Contains(KeyName) Then 'Check if config has been updated with the new setting
            stringValue = nvc(KeyName) 'If yes, get the current value
        Else
            ' The Object default is converted to text, so a default of 40 is returned as "40".
            stringValue = DefaultValue 'If not, set value to default
        End If
        Return stringValue 'Return value
    End Function

End Class
