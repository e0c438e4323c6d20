' Stand-in for the program's server (files.example), which can't be had here. It is an HTTP
' proxy on this machine: the program reaches it through the environment's http_proxy and it
' answers each request from the files beside it, named by host and path
' (files.example/smecalc/version.txt), or with 404. A CONNECT is answered over TLS with the
' certificate given as its second argument (made by stubs/tls), and each answer is logged with
' its scheme.
Module FilesStub

    Private certificate As Security.Cryptography.X509Certificates.X509Certificate2

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8118)
        If args.Length > 1 Then certificate = New Security.Cryptography.X509Certificates.X509Certificate2(args(1), "")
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
            Dim stream As Stream = client.GetStream()
            Dim reader As New StreamReader(stream, Text.Encoding.ASCII)
            Dim target As String = reader.ReadLine()
            Dim scheme As String = "http"
            If target.StartsWith("CONNECT ") Then
                Do Until reader.ReadLine() = ""
                Loop
                Dim established() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                stream.Write(established, 0, established.Length)
                Dim tls As New Security.SslStream(stream)
                tls.AuthenticateAsServer(certificate)
                stream = tls
                reader = New StreamReader(stream, Text.Encoding.ASCII)
                target = reader.ReadLine()
                scheme = "https"
            End If
            target = target.Split(" "c)(1)
            Dim host As String = ""
            Dim line As String = reader.ReadLine()
            Do While Not String.IsNullOrEmpty(line)
                If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
                line = reader.ReadLine()
            Loop
            Dim address As New Uri(If(target.StartsWith("http://"), target, scheme & "://" & host & target))
            Dim file As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, address.Host, Uri.UnescapeDataString(address.AbsolutePath.TrimStart("/"c)))
            Dim body() As Byte = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Text.Encoding.ASCII.GetBytes("not found"))
            Dim head As String = If(IO.File.Exists(file), "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
                "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
            Dim headBytes() As Byte = Text.Encoding.ASCII.GetBytes(head)
            stream.Write(headBytes, 0, headBytes.Length)
            stream.Write(body, 0, body.Length)
            Console.WriteLine(address.Scheme & " " & address.Host & address.AbsolutePath)
        End Using
    End Sub

End Module
