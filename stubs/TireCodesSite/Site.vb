' Stand-in for the product's web site, which this machine cannot reach.
' Usage: TireCodesSite.exe PORT [FOLDER]
' Listens on 127.0.0.1:PORT and answers GET requests by URL path from FOLDER (default: the
' site folder beside this program): /tirecodesversioninfo.txt and
' /downloads_02/tirecodessetup.exe. Any other path gets 404. TireCodes reaches it as its
' proxy: http_proxy=http://127.0.0.1:PORT, so the request line holds the whole address.
Module Site

    Sub Main(ByVal args() As String)
        Dim int32Port As Int32 = CInt(args(0))
        Dim stringFolder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site"))
        Dim listener As New TcpListener(IPAddress.Loopback, int32Port)
        listener.Start()
        Console.WriteLine("TireCodes site stand-in listening on 127.0.0.1:" & int32Port & ", serving " & stringFolder)
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                subAnswer(client.GetStream(), stringFolder)
            End Using
        Loop
    End Sub

    Private Sub subAnswer(ByVal stream As NetworkStream, ByVal stringFolder As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim stringRequest As String = reader.ReadLine()
        Do While reader.ReadLine() <> ""
        Loop
        ' "GET http://host/path HTTP/1.1" through a proxy, "GET /path HTTP/1.1" directly.
        Dim stringTarget As String = stringRequest.Split(" "c)(1)
        Dim stringPath As String = If(stringTarget.StartsWith("/"), stringTarget, New Uri(stringTarget).AbsolutePath).ToLowerInvariant()
        Dim stringFile As String = ""
        If stringPath = "/tirecodesversioninfo.txt" OrElse stringPath = "/downloads_02/tirecodessetup.exe" Then
            stringFile = Path.Combine(stringFolder, stringPath.TrimStart("/"c))
        End If
        Console.WriteLine(stringRequest)
        If stringRequest.StartsWith("GET ") AndAlso File.Exists(stringFile) Then
            Dim body() As Byte = File.ReadAllBytes(stringFile)
            subWrite(stream, "200 OK", body)
        Else
            subWrite(stream, "404 Not Found", Encoding.ASCII.GetBytes("Not found"))
        End If
    End Sub

    Private Sub subWrite(ByVal stream As NetworkStream, ByVal stringStatus As String, ByVal body() As Byte)
        Dim head() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & stringStatus & vbCrLf & _
            "Content-Type: application/octet-stream" & vbCrLf & _
            "Content-Length: " & body.Length & vbCrLf & _
            "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

End Module
