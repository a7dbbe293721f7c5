Imports System.Data.SQLite

''' <summary>
''' The connection to the server's game database, ConanSandbox\Saved\game.db under the install
''' folder.
''' </summary>
Module db
    Private Connection As SQLiteConnection

    ''' <summary>
    ''' Opens the game database of My.Settings.ServerInstallPath. A missing file is not created; a
    ''' failure is logged.
    ''' </summary>
    Friend Sub Connect()
        Try
            Dim DBFile As String = IO.Path.Combine(My.Settings.ServerInstallPath, "ConanSandbox", "Saved", "game.db")
            Connection = New SQLiteConnection("Data Source=" & DBFile & ";FailIfMissing=True")
            Connection.Open()
        Catch ex As Exception
            CATLog("Unable to open the game database", True)
            LogException(ex)
        End Try
    End Sub

    Friend Sub Disconnect()
        If Connection IsNot Nothing AndAlso Connection.State = ConnectionState.Open Then Connection.Close()
    End Sub
End Module
