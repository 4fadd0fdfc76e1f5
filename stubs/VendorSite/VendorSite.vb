' Stand-in for the vendor's web server (www.software-vendor.example), which can't be had here.
' It listens on 127.0.0.1 at the port given on its command line and answers each GET with the
' file named by the request's path from the www folder beside it, and 404 for any other request.
' The host is not looked at, so it serves both direct requests and requests sent to it as an HTTP
' proxy, whose request line holds the full URL.
Module VendorSite

    Sub Main(ByVal Args() As String)
        Dim Site As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www")
        Dim Listener As New TcpListener(IPAddress.Loopback, CInt(Args(0)))
        Listener.Start()
        Console.WriteLine("Listening on 127.0.0.1:" & Args(0))

        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Dim Stream As NetworkStream = Client.GetStream()
                Dim Reader As New StreamReader(Stream)
                Dim Request() As String = (Reader.ReadLine() & "  ").Split(" "c)
                Do Until String.IsNullOrEmpty(Reader.ReadLine())
                Loop

                ' Only the path's file name is used, so no request reaches outside the www folder.
                Dim Target As String = Request(1)
                If Target.Contains("://") Then Target = New Uri(Target).AbsolutePath
                Dim Page As String = Path.Combine(Site, Path.GetFileName(Target))
                Dim Status As String = "404 Not Found"
                Dim Body() As Byte = {}
                If Request(0) = "GET" AndAlso File.Exists(Page) Then
                    Status = "200 OK"
                    Body = File.ReadAllBytes(Page)
                End If

                Dim Head() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                Stream.Write(Head, 0, Head.Length)
                Stream.Write(Body, 0, Body.Length)
            End Using
        Loop
    End Sub

End Module
