' Stand-in for the program's server (files.example), which can't be had here. It is an HTTP
' proxy on this machine: the program reaches it through the environment's http_proxy and it
' answers each request from the files beside it, named by host and path
' (files.example/smecalc/version.txt), or with 404.
Module FilesStub

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8118)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("files.example stand-in on port " & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(client))
        Loop
    End Sub

    Private Sub Answer(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Text.Encoding.ASCII)
            Dim target As String = reader.ReadLine().Split(" "c)(1)
            Dim host As String = ""
            Dim line As String = reader.ReadLine()
            Do While Not String.IsNullOrEmpty(line)
                If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
                line = reader.ReadLine()
            Loop
            Dim address As New Uri(If(target.StartsWith("http://"), target, "http://" & host & target))
            Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, address.Host, Uri.UnescapeDataString(address.AbsolutePath.TrimStart("/"c)))
            Dim body() As Byte = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Text.Encoding.ASCII.GetBytes("not found"))
            Dim head As String = If(IO.File.Exists(file), "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
                "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
            Dim headBytes() As Byte = Text.Encoding.ASCII.GetBytes(head)
            stream.Write(headBytes, 0, headBytes.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub

End Module
