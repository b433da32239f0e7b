' Stand-in for the status website (elnorel.example) that the probe registers with and polls.
' It listens on 127.0.0.1 and answers the proxy-form requests that reach it through http_proxy.
' Start: StatusSite.exe PORT DATAFILE [NEWEST_VERSION]; the data file holds one line a game,
' GAME|players|max|bots|map, and is read on each status request.
Module StatusSite
    Private ReadOnly Games() As String = {"HLDS", "H2DS", "B2SV", "F22L"}
    Private ReadOnly Online As New HashSet(Of String)

    Sub Main(ByVal args() As String)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        Dim newest As New Version(If(args.Length > 2, args(2), "0.5"))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Dim stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    Dim target As New Uri(New Uri("http://localhost/"), reader.ReadLine().Split(" "c)(1))
                    Do While reader.ReadLine() <> ""
                    Loop
                    Dim caller As String = CType(client.Client.RemoteEndPoint, IPEndPoint).Address.ToString()
                    Dim status As String = "200 OK"
                    Dim body As String
                    If target.AbsolutePath = "/" Then
                        body = "<html><body>Status website stand-in</body></html>"
                    ElseIf target.AbsolutePath = "/files/status/server_status.php" Then
                        body = Answer(Query(target), caller, args(1), newest)
                    Else
                        status = "404 Not Found"
                        body = "Not found"
                    End If
                    Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(body)
                    Dim head() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & _
                        "Content-Type: text/plain" & vbCrLf & "Content-Length: " & bytes.Length & vbCrLf & _
                        "Connection: close" & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(bytes, 0, bytes.Length)
                Catch ex As Exception
                    Console.Error.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Function Query(ByVal target As Uri) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For Each pair As String In target.Query.TrimStart("?"c).Split("&"c)
            Dim parts() As String = pair.Split("="c)
            If parts(0) <> "" Then result(parts(0)) = Uri.UnescapeDataString(If(parts.Length > 1, parts(1), ""))
        Next
        Return result
    End Function

    ''' <summary>
    ''' Registration (with version): "KO|VERSION", "KO|reason" or "caller|OK|online". Status (flags
    ''' alone): "caller|" then players|max|bots|map for each game, empty where its flag is not 1.
    ''' </summary>
    Private Function Answer(ByVal q As Dictionary(Of String, String), ByVal caller As String, _
                            ByVal dataFile As String, ByVal newest As Version) As String
        If q.ContainsKey("version") Then
            Dim version As Version = Nothing
            If Not Version.TryParse(q("version"), version) OrElse version < newest Then Return "KO|VERSION"
            If Not q.ContainsKey("uid") OrElse q("uid") = "" Then Return "KO|NO UID"
            Online.Add(q("uid"))
            Return caller & "|OK|" & Online.Count
        End If
        Dim flags As String = If(q.ContainsKey("flags"), q("flags"), "")
        Dim lines() As String = File.ReadAllLines(dataFile)
        Dim fields As New List(Of String) From {caller}
        For i As Integer = 0 To Games.Length - 1
            Dim game As String = Games(i) & "|"
            Dim line As String = Nothing
            If flags.Length > i AndAlso flags(i) = "1"c Then line = Array.Find(lines, Function(l) l.StartsWith(game))
            fields.Add(If(line Is Nothing, "|||", line.Substring(game.Length)))
        Next
        Return String.Join("|", fields)
    End Function
End Module
