Module server
    ''' <summary>
    ''' Whether the server runs: looks for the executable's name among the running processes. Empty
    ''' arguments stand for the configured My.Settings.ServerInstallPath and ServerEXEFile. Logs
    ''' when the server is not running.
    ''' </summary>
    Friend Function IsRunning(InstallPath As String, EXEFile As String) As Boolean
        If InstallPath = "" Then InstallPath = My.Settings.ServerInstallPath
        If EXEFile = "" Then EXEFile = My.Settings.ServerEXEFile
        If Process.GetProcessesByName(IO.Path.GetFileNameWithoutExtension(EXEFile)).Length > 0 Then Return True
        CATLog("Server is not running: " & IO.Path.Combine(InstallPath, EXEFile), True)
        Return False
    End Function
End Module
