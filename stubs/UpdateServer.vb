' A stand-in for the maker's update server (http://updates.example), which can't be had here.
' It listens on loopback only, answers GET /latestversion with the exact bytes of the version
' file that it is given, and 404 to anything else. The updater reaches it as an HTTP proxy:
' http_proxy=http://127.0.0.1:PORT. Usage: mono UpdateServer.exe PORT VERSIONFILE
Public Module UpdateServer
    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Answer(listener.AcceptTcpClient(), args(1))
        Loop
    End Sub

    ' Reads one request from the client and answers it. Through a proxy the request line holds the
    ' whole URL (GET http://updates.example/latestversion HTTP/1.1); sent directly, only the path.
    Public Sub Answer(client As TcpClient, versionFile As String)
        Using client
            Dim stream = client.GetStream()
            Dim reader As New StreamReader(stream, Text.Encoding.ASCII)
            Dim request = reader.ReadLine()
            If request Is Nothing Then Exit Sub
            Do Until String.IsNullOrEmpty(reader.ReadLine())
            Loop
            Dim parts = request.Split(" "c)
            Dim body As Byte() = {}
            Dim status = "404 Not Found"
            If parts(0) = "GET" AndAlso parts.Length > 1 AndAlso New Uri(New Uri("http://localhost/"), parts(1)).AbsolutePath = "/latestversion" Then
                body = File.ReadAllBytes(versionFile)
                status = "200 OK"
            End If
            Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(head, 0, head.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub
End Module
