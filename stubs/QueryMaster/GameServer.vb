' Stand-in for the outside QueryMaster library, which no package registry here serves. It holds only
' what CAT's QM module calls, and speaks Steam's server query protocol (A2S_INFO and A2S_PLAYER over
' UDP, challenge included) to a real server.
Namespace GameServer

    Public Class PlayerInfo
        Public Property Name As String
        Public Property Score As Integer
        Public Property Time As TimeSpan
    End Class

    Public Class ServerInfo
        Public Property Players As Integer
        Public Property MaxPlayers As Integer
    End Class

    Public Class Server
        Private ReadOnly EndPoint As IPEndPoint
        Private ReadOnly Timeout As Integer

        ''' <param name="Timeout">Milliseconds to wait for each reply.</param>
        Public Sub New(IP As String, Port As Integer, Optional Timeout As Integer = 3000)
            EndPoint = New IPEndPoint(IPAddress.Parse(IP), Port)
            Me.Timeout = Timeout
        End Sub

        ''' <summary>A2S_INFO: the player count and the maximum.</summary>
        Public Function GetInfo() As ServerInfo
            Using reply As New BinaryReader(New MemoryStream(Query(&H54, Encoding.ASCII.GetBytes("Source Engine Query" & vbNullChar), &H49)))
                reply.ReadByte() ' protocol
                For i = 1 To 4 ' name, map, folder, game
                    ReadString(reply)
                Next
                reply.ReadInt16() ' app ID
                Return New ServerInfo With {.Players = reply.ReadByte(), .MaxPlayers = reply.ReadByte()}
            End Using
        End Function

        ''' <summary>A2S_PLAYER: each player's name, score and time connected.</summary>
        Public Function GetPlayers() As List(Of PlayerInfo)
            Dim players As New List(Of PlayerInfo)
            Using reply As New BinaryReader(New MemoryStream(Query(&H55, New Byte() {}, &H44)))
                Dim count = reply.ReadByte()
                For i = 1 To count
                    reply.ReadByte() ' index
                    players.Add(New PlayerInfo With {.Name = ReadString(reply), .Score = reply.ReadInt32(), .Time = TimeSpan.FromSeconds(reply.ReadSingle())})
                Next
            End Using
            Return players
        End Function

        ''' <summary>
        ''' Sends the request, answers one challenge (0x41) by sending it again with the challenge
        ''' appended, and returns the reply's payload after its header byte.
        ''' </summary>
        Private Function Query(Header As Byte, Payload As Byte(), ReplyHeader As Byte) As Byte()
            Dim challenge As Byte() = If(Header = &H55, New Byte() {&HFF, &HFF, &HFF, &HFF}, New Byte() {})
            Using client As New UdpClient()
                client.Client.ReceiveTimeout = Timeout
                client.Connect(EndPoint)
                For attempt = 1 To 2
                    Dim request = New Byte() {&HFF, &HFF, &HFF, &HFF, Header}.Concat(Payload).Concat(challenge).ToArray()
                    client.Send(request, request.Length)
                    Dim sender As IPEndPoint = Nothing
                    Dim reply = client.Receive(sender)
                    If reply.Length < 5 OrElse BitConverter.ToInt32(reply, 0) <> -1 Then Throw New InvalidDataException("Not a single-packet server query reply.")
                    If reply(4) = ReplyHeader Then Return reply.Skip(5).ToArray()
                    If reply(4) <> &H41 OrElse reply.Length < 9 Then Exit For
                    challenge = reply.Skip(5).Take(4).ToArray()
                Next
            End Using
            Throw New InvalidDataException("The server did not answer the query.")
        End Function

        Private Shared Function ReadString(reader As BinaryReader) As String
            Dim bytes As New List(Of Byte)
            Dim b = reader.ReadByte()
            Do While b <> 0
                bytes.Add(b)
                b = reader.ReadByte()
            Loop
            Return Encoding.UTF8.GetString(bytes.ToArray())
        End Function
    End Class
End Namespace
