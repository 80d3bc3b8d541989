' Stand-in for the update server (updates.example), which can't be had here. An HTTP server on
' 127.0.0.1 that answers a GET for /version.ini with the text given on its command line, so that
' both the current and a newer version can be tried. The program reaches it as its proxy:
'   mono updateserver.exe PORT ANSWER
'   http_proxy=http://127.0.0.1:PORT mono eshot.exe
Module Program

    Sub Main(ByVal args As String())
        Dim answer As Byte() = Encoding.UTF8.GetBytes(args(1))
        Dim server As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        server.Start()
        Console.WriteLine("Answering /version.ini with " & args(1) & " on 127.0.0.1:" & args(0))
        Do
            Using client As TcpClient = server.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                ' Request line "GET <url> HTTP/1.1"; through a proxy the url is absolute.
                Dim request As String() = (reader.ReadLine() & "").Split(" "c)
                While reader.ReadLine() <> ""
                End While
                Dim found As Boolean = request.Length = 3 AndAlso request(0) = "GET" AndAlso
                    New Uri(New Uri("http://127.0.0.1/"), request(1)).AbsolutePath = "/version.ini"
                Dim body As Byte() = If(found, answer, Encoding.ASCII.GetBytes("Not Found"))
                Console.WriteLine(String.Join(" ", request) & If(found, " -> 200", " -> 404"))
                Dim head As Byte() = Encoding.ASCII.GetBytes(If(found, "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
                    "Content-Type: text/plain" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

End Module
