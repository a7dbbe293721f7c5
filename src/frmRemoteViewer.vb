''' <summary>
''' Shows a remote game server's player list and player count, refreshed on a timer whose interval
''' is set in minutes. On load, saved settings fill the controls and arm the timer. Each tick, or
''' switching refresh on, rebuilds the grid from QM.GetPlayers and updates the count label from
''' QM.GetServerInfo. Control changes take effect at once but persist only when the save button
''' writes them to My.Settings.
''' </summary>
Public Class frmRemoteViewer

    Private Sub frmRemoteViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtRemoteGameServerIP.Text = My.Settings.GameServerIP
        txtRemoteGameServerPort.Text = My.Settings.GameServerPort
        ' If this changes the checkbox state, it raises CheckedChanged, which sets the timer and
        ' may fill the list immediately.
        chkPlayerListRefreshEnabled.Checked = My.Settings.PlayerListRefreshEnabled
        nudPlayerListRefreshInterval.Value = My.Settings.PlayerListRefreshInterval
        ' Timer.Interval is in milliseconds, so minutes are multiplied by 60000; for example, 5
        ' gives 300000.
        tmrPlayerList.Interval = nudPlayerListRefreshInterval.Value * 60000
        If chkPlayerListRefreshEnabled.Checked Then tmrPlayerList.Enabled = True
    End Sub

    Private Sub chkPlayerListRefreshEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles chkPlayerListRefreshEnabled.CheckedChanged
        tmrPlayerList.Enabled = chkPlayerListRefreshEnabled.Checked
        ' Refreshes at once instead of waiting a full interval.
        If tmrPlayerList.Enabled = True Then
            PlayerListDisplay()
            PlayerCountDisplay()
        End If
    End Sub

    Private Sub nudPlayerListRefreshInterval_ValueChanged(sender As Object, e As EventArgs) Handles nudPlayerListRefreshInterval.ValueChanged
        tmrPlayerList.Interval = nudPlayerListRefreshInterval.Value * 60000
    End Sub

    Private Sub PlayerListDisplay()
        ' Clearing comes first, so a Nothing result leaves the grid empty rather than showing
        ' stale rows.
        dgPlayerList.Rows.Clear()
        Dim players = QM.GetPlayers
        If players Is Nothing Then
            Exit Sub
        End If
        Dim timestring As String
        For Each player As QueryMaster.GameServer.PlayerInfo In players
            ' Parts are not zero-padded, so 1h 5m 3s shows as "1:5:3".
            timestring = player.Time.Hours & ":" & player.Time.Minutes & ":" & player.Time.Seconds
            dgPlayerList.Rows.Add(player.Name, player.Score, timestring)
        Next
        players = Nothing
    End Sub

    Private Sub PlayerCountDisplay()
        Try
            Dim info = QM.GetServerInfo
            lblPlayerCount.Text = info.Players & "/" & info.MaxPlayers
            info = Nothing
        Catch ex As Exception
            CATLog("Error getting player counts", True)
        End Try
    End Sub

    Private Sub tmrPlayerList_Tick(sender As Object, e As EventArgs) Handles tmrPlayerList.Tick
        PlayerListDisplay()
        PlayerCountDisplay()
    End Sub

    Private Sub tsbSaveSettings_Click(sender As Object, e As EventArgs) Handles tsbSaveSettings.Click
        My.Settings.GameServerIP = txtRemoteGameServerIP.Text
        My.Settings.GameServerPort = txtRemoteGameServerPort.Text
        My.Settings.PlayerListRefreshEnabled = chkPlayerListRefreshEnabled.Checked
        My.Settings.PlayerListRefreshInterval = nudPlayerListRefreshInterval.Value
        My.Settings.Save()
        MsgBox("Server settings saved successfully", vbInformation, "Server Settings")
    End Sub
End Class
