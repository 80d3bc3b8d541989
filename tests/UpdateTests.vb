''' <summary>
''' Checks that startup opens the main window without asking anything when the update server reports
''' the program's own progid. A one-request HTTP responder on a loopback port serves as the web
''' proxy.
''' </summary>
Public Class UpdateTests

    <Fact>
    Public Sub SameVersionOpensTheMainWindowWithoutAsking()
        TestFolder.Use()
        TestFolder.SetLine("bin/set.ini", 16, "1")
        ' The update server is reached through a proxy on this machine that answers progid.
        Dim server As New TcpListener(IPAddress.Loopback, 0)
        server.Start()
        Dim answering As Threading.Tasks.Task = Threading.Tasks.Task.Run(
            Sub()
                Using client As TcpClient = server.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    While reader.ReadLine() <> ""
                    End While
                    Dim writer As New StreamWriter(stream)
                    writer.Write("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: " & functions.progid.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & functions.progid)
                    writer.Flush()
                End Using
            End Sub)
        Dim proxy As IWebProxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(server.LocalEndpoint, IPEndPoint).Port)
        Try
            Using answer As New DialogAnswer(DialogResult.No)
                Forms().startup.Show()
                Application.DoEvents()
                Assert.Empty(answer.Captions)
            End Using
            ' The responder must have served its one request within five seconds, which shows the
            ' check really ran.
            Assert.True(answering.Wait(5000))
            Assert.True(Forms().programm.Visible)
        Finally
            ' The default proxy belongs to the whole process, so it is restored even when an
            ' assertion fails.
            WebRequest.DefaultWebProxy = proxy
            server.Stop()
        End Try
    End Sub

End Class
