' Stand-in for the maker's web servers (the update version file, the online activation key, the
' help and web pages), which can't be had here. The program reaches it through
' http_proxy=http://127.0.0.1:PORT, so its own addresses stay as they are. It listens on
' 127.0.0.1 only and serves files from a folder by host and path: http://vendor.example/aktual/vergto.txt
' is FOLDER/vendor.example/aktual/vergto.txt. What is not there gets 404. The activation-key
' address is a licence server's and is always refused (403): no key is ever served.
' Usage: WebServer.exe PORT FOLDER
Module WebServer

    Sub Main(ByVal args As String())
        Dim folder As String = Path.GetFullPath(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Listening on 127.0.0.1:" & args(0) & ", serving " & folder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Try
                Answer(client.GetStream(), folder)
            Catch ex As IOException
            End Try
            client.Close()
        Loop
    End Sub

    Private Sub Answer(ByVal stream As NetworkStream, ByVal folder As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim request() As String = reader.ReadLine().Split(" "c)
        Dim host As String = ""
        Dim line As String = reader.ReadLine()
        Do While Not String.IsNullOrEmpty(line)
            If line.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = line.Substring(5).Trim()
            line = reader.ReadLine()
        Loop
        ' A proxy request names the whole address; a direct one names the path and the Host header the host.
        Dim address As New Uri(If(request(1).StartsWith("/"), "http://" & host & request(1), request(1)))
        Dim file As String = Path.Combine(folder, address.Host, Uri.UnescapeDataString(address.AbsolutePath).TrimStart("/"c))
        Dim status As String = "200 OK"
        Dim body() As Byte = {}
        If address.Host = "vendor.example" AndAlso address.AbsolutePath.StartsWith("/aktivace/") Then
            status = "403 Forbidden"
        ElseIf IO.File.Exists(file) Then
            body = IO.File.ReadAllBytes(file)
        Else
            status = "404 Not Found"
        End If
        Console.WriteLine(request(0) & " " & address.ToString() & " " & status)
        Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module
