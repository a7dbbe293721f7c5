''' <summary>
''' Tests the remote viewer form and the main form's health-check timer against a real process on a
''' loopback port picked for each test. The constructor points My.Settings at that port and at a
''' fresh temporary install folder. StartGameServer launches the process from that folder, and
''' Dispose kills it and removes the folder. Error paths are checked through lines that CAT.log
''' gains after the test begins.
''' </summary>
Public Class RemoteViewerTests
    Implements IDisposable

    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private GameServer As Process

    Public Sub New()
        My.Settings.GameServerIP = "127.0.0.1"
        ' Binding to port 0 lets the OS pick an unused port. The probe is closed before the value
        ' is used, so the server can bind to it.
        My.Settings.GameServerPort = FreePort().ToString()
        My.Settings.PlayerListRefreshEnabled = True
        My.Settings.ServerInstallPath = Folder
        My.Settings.ServerEXEFile = "ConanSandboxServer.exe"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If GameServer IsNot Nothing AndAlso Not GameServer.HasExited Then GameServer.Kill()
        Directory.Delete(Folder, True)
    End Sub

    Private Shared Function FreePort() As Integer
        Using probe As New Net.Sockets.UdpClient(New Net.IPEndPoint(Net.IPAddress.Loopback, 0))
            Return CType(probe.Client.LocalEndPoint, Net.IPEndPoint).Port
        End Using
    End Function

    ''' <summary>
    ''' Starts the stand-in server on the configured port as the README does: Mono's runtime, copied
    ''' under the server executable's name, runs it, so its process carries that name.
    ''' </summary>
    Private Sub StartGameServer()
        Dim runtime = Path.Combine(Folder, My.Settings.ServerEXEFile)
        ' File.Copy fails if the target already exists, so each test calls this at most once.
        File.Copy("/usr/bin/mono-sgen", runtime)
        Dim standIn = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ConanServer.exe")
        ' After the program path come the port, 40 (the number after the slash in the count
        ' label), and one name,number,seconds entry for each player.
        GameServer = Process.Start(New ProcessStartInfo(runtime, $"""{standIn}"" {My.Settings.GameServerPort} 40 ""Conan,12,3725"" ""Valeria,7,640""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the process prints its first line, so the viewer is not shown before then.
        GameServer.StandardOutput.ReadLine()
    End Sub

    <Fact>
    Public Sub ViewerWithRefreshOnListsThePlayersAndTheirCount()
        StartGameServer()
        Dim viewer = Forms.frmRemoteViewer
        viewer.Show()

        Dim rows = viewer.dgPlayerList.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
        ' The third column shows the passed seconds as unpadded hours:minutes:seconds, for example
        ' 3725 = 1*3600 + 2*60 + 5, which gives 1:2:5.
        Assert.Equal({"Conan|12|1:2:5", "Valeria|7|0:10:40"}, rows)
        Assert.Equal("2/40", viewer.lblPlayerCount.Text)
        viewer.Close()
    End Sub

    <Fact>
    Public Sub ViewerWithNoServerAnsweringShowsNoPlayersAndLogsTheError()
        ' Only log lines written after this count are searched, because CAT.log persists across
        ' tests.
        Dim logged = LogLines().Length
        Dim waited = Stopwatch.StartNew()
        Dim viewer = Forms.frmRemoteViewer
        viewer.Show()

        Assert.InRange(waited.ElapsedMilliseconds, 0, 10000)
        Assert.Equal(0, viewer.dgPlayerList.Rows.Count)
        Assert.Equal("0/0", viewer.lblPlayerCount.Text)
        Assert.Contains(LogLines().Skip(logged), Function(l) l.EndsWith("ERROR: Error getting player counts"))
        viewer.Close()
    End Sub

    <Fact>
    Public Sub HealthCheckFindsTheServerWhileItRunsAndLogsWhenItStops()
        Dim healthCheck = Forms.frmMain.tmrHealthCheck
        ' Invoking the protected Timer.OnTick raises Tick at once, so the health check runs
        ' synchronously instead of waiting for the interval.
        Dim tick = Sub() GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(healthCheck, {EventArgs.Empty})
        StartGameServer()
        Dim logged = LogLines().Length
        tick()
        Assert.True(server.IsRunning("", ""))
        Assert.Empty(LogLines().Skip(logged))

        GameServer.Kill()
        ' Waiting for the exit makes sure the next tick finds the process gone.
        GameServer.WaitForExit()
        tick()
        Assert.Contains(LogLines().Skip(logged), Function(l) l.Contains("ERROR: Server is not running"))
        Assert.False(server.IsRunning("", ""))
    End Sub
End Class
