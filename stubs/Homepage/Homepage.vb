' Stand-in for the homepage web server (www.updates.example, www.serverscout.example): a small HTTP
' server on 127.0.0.1 that serves the files of a folder by request path, whatever the host. The
' program reaches it through the http_proxy setting, so a request names the whole URL.
' Usage: Homepage.exe <folder> <port>
Module Homepage

    Sub Main(ByVal args() As String)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client.GetStream(), args(0))
                Catch ex As Exception
                    ' A connection that breaks off, or sends no request, is dropped; the server goes on.
                End Try
            End Using
        Loop
    End Sub

    Sub Serve(ByVal stream As NetworkStream, ByVal folder As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim target As String = reader.ReadLine().Split(" "c)(1)
        Do While reader.ReadLine() <> ""
        Loop
        If Not target.StartsWith("/") Then target = New Uri(target).AbsolutePath
        Dim file As String = Path.Combine(folder, String.Join("/", target.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)))
        Dim status As String = "200 OK"
        Dim body() As Byte = {}
        If IO.File.Exists(file) Then
            body = IO.File.ReadAllBytes(file)
        Else
            status = "404 Not Found"
        End If
        Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module
