''' <summary>
''' Queries the game server at My.Settings.GameServerIP and My.Settings.GameServerPort (its query
''' port) through QueryMaster.
''' </summary>
Module QM
    Private Function GameServer() As QueryMaster.GameServer.Server
        Return New QueryMaster.GameServer.Server(My.Settings.GameServerIP, CInt(My.Settings.GameServerPort))
    End Function

    ''' <summary>
    ''' The players on the server, or Nothing when it doesn't answer.
    ''' </summary>
    Friend Function GetPlayers() As List(Of QueryMaster.GameServer.PlayerInfo)
        Try
            Return GameServer().GetPlayers()
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The server's player count and maximum. Throws when the server doesn't answer.
    ''' </summary>
    Friend Function GetServerInfo() As QueryMaster.GameServer.ServerInfo
        Return GameServer().GetInfo()
    End Function
End Module
