Public Class frmMain

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the user's own saved "Do not show at startup" skips the EULA.
        If Not My.Settings.DisableEULA Then frmEULA.ShowDialog()
        ' Applies the saved timer and start-with-Windows settings from the start.
        settings.ReloadValues()
    End Sub

    Private Sub tsbSettings_Click(sender As Object, e As EventArgs) Handles tsbSettings.Click
        frmSettings.ShowDialog()
    End Sub

    Private Sub tsbRemoteViewer_Click(sender As Object, e As EventArgs) Handles tsbRemoteViewer.Click
        frmRemoteViewer.Show()
    End Sub

    Private Sub tsbAbout_Click(sender As Object, e As EventArgs) Handles tsbAbout.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub tmrHealthCheck_Tick(sender As Object, e As EventArgs) Handles tmrHealthCheck.Tick
        server.IsRunning("", "")
    End Sub
End Class
