' Stand-in for the update server and the auto-configuration server. It listens on 127.0.0.1 at
' the port it is given and answers each GET with the file <data folder>/<host>/<path>, or 404.
' The program reaches it through http_proxy, so request lines hold the whole URL
' ("GET http://host/path HTTP/1.1"); a plain path is read with the Host header.
' Usage: WebServer.exe <port> <data folder>
Module WebServer
    Sub Main(ByVal Args() As String)
        Dim DataFolder As String = Path.GetFullPath(Args(1))
        Dim Listener As New TcpListener(IPAddress.Loopback, CInt(Args(0)))
        Listener.Start()

        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Try
                    Answer(Client.GetStream(), DataFolder)
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal Stream As NetworkStream, ByVal DataFolder As String)
        Dim Reader As New StreamReader(Stream, Text.Encoding.ASCII)
        Dim RequestLine() As String = If(Reader.ReadLine(), "").Split(" "c)
        Dim Host As String = ""
        Dim Line As String = Reader.ReadLine()
        Do While Not String.IsNullOrEmpty(Line)
            If Line.ToLower.StartsWith("host:") Then Host = Line.Substring(5).Trim
            Line = Reader.ReadLine()
        Loop

        Dim Body() As Byte = Nothing
        Dim Status As String = "404 Not Found"
        If RequestLine.Length = 3 AndAlso RequestLine(0) = "GET" Then
            Dim Target As String = RequestLine(1)
            If Target.StartsWith("http://") Then
                Dim Url As New Uri(Target)
                Host = Url.Host
                Target = Url.AbsolutePath
            End If
            Dim FilePath As String = Path.Combine(DataFolder, Host.Split(":"c)(0), Uri.UnescapeDataString(Target).TrimStart("/"c))
            If File.Exists(FilePath) Then
                Body = File.ReadAllBytes(FilePath)
                Status = "200 OK"
            End If
        End If
        If Body Is Nothing Then Body = Text.Encoding.ASCII.GetBytes("Not found")

        Dim Header() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf & "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        Stream.Write(Header, 0, Header.Length)
        Stream.Write(Body, 0, Body.Length)
    End Sub
End Module
