' Stand-in for the game's dedicated server, which can't be had here. It answers Steam's server
' query (A2S_INFO and A2S_PLAYER, challenge included) on a UDP port on 127.0.0.1 with the players
' it is given, until it is stopped.
' Usage: ConanServer.exe <query port> <max players> ["name,score,seconds connected" ...]
Module Program
    Private ReadOnly Challenge As Byte() = BitConverter.GetBytes(New Random().Next())

    Sub Main(args As String())
        Dim port = CInt(args(0))
        Dim maxPlayers = CByte(args(1))
        Dim players = args.Skip(2).Select(Function(p) p.Split(","c)).ToArray()
        Using socket As New UdpClient(New IPEndPoint(IPAddress.Loopback, port))
            Console.WriteLine("Answering server queries on 127.0.0.1:" & port)
            Do
                Dim client As IPEndPoint = Nothing
                Dim reply = Answer(socket.Receive(client), maxPlayers, players)
                If reply IsNot Nothing Then socket.Send(reply, reply.Length, client)
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' The reply to one request: a challenge (0x41) until the request carries it, then the server
    ''' info (0x49) or the player list (0x44). Anything else gets no reply.
    ''' </summary>
    Private Function Answer(request As Byte(), maxPlayers As Byte, players As String()()) As Byte()
        If request.Length < 5 OrElse BitConverter.ToInt32(request, 0) <> -1 Then Return Nothing
        Dim kind = request(4)
        Dim challengeAt As Integer
        If kind = &H54 Then
            challengeAt = 5 + "Source Engine Query".Length + 1
        ElseIf kind = &H55 Then
            challengeAt = 5
        Else
            Return Nothing
        End If
        Using reply As New MemoryStream, writer As New BinaryWriter(reply)
            writer.Write(-1)
            If Not request.Skip(challengeAt).SequenceEqual(Challenge) Then
                writer.Write(CByte(&H41))
                writer.Write(Challenge)
            ElseIf kind = &H54 Then
                writer.Write(CByte(&H49))
                writer.Write(CByte(17)) ' protocol
                For Each field In {"CAT test server", "Exiled Lands", "ConanSandbox", "Conan Exiles"} ' name, map, folder, game
                    WriteString(writer, field)
                Next
                writer.Write(CShort(0)) ' app ID
                writer.Write(CByte(players.Length))
                writer.Write(maxPlayers)
                writer.Write(New Byte() {0, Asc("d"), Asc("w"), 0, 0}) ' bots, dedicated, Windows, public, no VAC
                WriteString(writer, "1.0") ' version
                writer.Write(CByte(0)) ' no extra data
            Else
                writer.Write(CByte(&H44))
                writer.Write(CByte(players.Length))
                For i = 0 To players.Length - 1
                    writer.Write(CByte(i))
                    WriteString(writer, players(i)(0))
                    writer.Write(CInt(players(i)(1)))
                    writer.Write(CSng(players(i)(2)))
                Next
            End If
            Return reply.ToArray()
        End Using
    End Function

    Private Sub WriteString(writer As BinaryWriter, value As String)
        writer.Write(Encoding.UTF8.GetBytes(value))
        writer.Write(CByte(0))
    End Sub
End Module
