' Stand-in for the author's download site (www.downloads.example), which can't be had here.
' Usage: DownloadServer.exe <folder> <port>. It listens on loopback at the port and answers each
' GET with the file of the folder at the request's path, whatever host the request names, so
' http_proxy can point at it: http://www.downloads.example/bb/hybrid/x.cod is <folder>/bb/hybrid/x.cod.
Public Module DownloadServer

    Public Sub Main(ByVal args As String())
        Dim Folder As String = args(0)
        Dim Listener As New TcpListener(IPAddress.Loopback, CInt(args(1)))
        Listener.Start()
        Console.WriteLine("Serving " & Folder & " at http://127.0.0.1:" & args(1) & "/")
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient(), Stream As NetworkStream = Client.GetStream()
                Dim Reader As New StreamReader(Stream)
                Dim RequestLine As String = Reader.ReadLine()
                If RequestLine Is Nothing Then Continue Do
                Do Until String.IsNullOrEmpty(Reader.ReadLine())
                Loop
                ' A proxy request names the whole address, a direct one only the path.
                Dim Target As String = RequestLine.Split(" "c)(1)
                Dim RequestPath As String = New Uri(New Uri("http://127.0.0.1/"), Target).AbsolutePath
                Dim FilePath As String = Path.Combine(Folder, Uri.UnescapeDataString(RequestPath).TrimStart("/"c))
                Dim Body As Byte() = New Byte() {}
                Dim Status As String = "404 Not Found"
                If File.Exists(FilePath) Then
                    Body = File.ReadAllBytes(FilePath)
                    Status = "200 OK"
                End If
                Console.WriteLine(RequestLine & " -> " & Status)
                Dim Head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 " & Status & vbCrLf & "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                Stream.Write(Head, 0, Head.Length)
                Stream.Write(Body, 0, Body.Length)
            End Using
        Loop
    End Sub

End Module
