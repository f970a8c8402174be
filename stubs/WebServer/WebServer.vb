' Stand-in for the product's web servers (reader-app.example, www.reader-app.example,
' updates.example, catalog-updates.example, banner-host.example, library.example), which can't be
' had here: one small HTTP server on this machine's loopback. It serves the files kept under
' <root>/<host name>/ on port 80 and answers as an HTTP proxy on a second port, forwarding each
' request to its server and marking the answer with a Via header.
' Usage: mono WebServer.exe [root, by default the web folder beside it] [port] [proxy port]
Imports System
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module WebServer

    Private root As String

    Sub Main(ByVal args As String())
        root = Path.GetFullPath(If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "web")))
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 80)
        Dim proxyPort As Integer = If(args.Length > 2, CInt(args(2)), 8080)
        Dim proxy As New Thread(Sub() Listen(proxyPort, True))
        proxy.IsBackground = True
        proxy.Start()
        Listen(port, False)
    End Sub

    Private Sub Listen(ByVal port As Integer, ByVal asProxy As Boolean)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port & If(asProxy, " (proxy)", ""))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Answer(client, asProxy))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub Answer(ByVal client As TcpClient, ByVal asProxy As Boolean)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Dim head As String() = ReadHead(stream).Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                If head.Length = 0 Then Return
                Dim request As String() = head(0).Split(" "c)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In head
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 AndAlso Not line.StartsWith(request(0) & " ") Then headers(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                Console.WriteLine(If(asProxy, "proxy ", "") & head(0))
                If asProxy Then
                    Forward(stream, request(0), request(1))
                Else
                    Serve(stream, request(0), headers("Host").Split(":"c)(0).ToLowerInvariant(), request(1))
                End If
            End Using
        Catch ex As Exception
            Console.WriteLine("error: " & ex.Message)
        End Try
    End Sub

    Private Function ReadHead(ByVal stream As Stream) As String
        Dim head As New StringBuilder()
        Do Until head.ToString().EndsWith(vbCrLf & vbCrLf)
            Dim b As Integer = stream.ReadByte()
            If b < 0 Then Exit Do
            head.Append(ChrW(b))
        Loop
        Return head.ToString()
    End Function

    Private Sub Serve(ByVal stream As Stream, ByVal method As String, ByVal host As String, ByVal target As String)
        Dim localPath As String = Uri.UnescapeDataString(target.Split("?"c)(0)).TrimStart("/"c)
        Dim file As String = Path.Combine(Path.Combine(root, host), localPath)
        If localPath = "" OrElse Not System.IO.File.Exists(file) Then
            Reply(stream, method, "404 Not Found", Encoding.UTF8.GetBytes("Not found: " & target), Nothing)
        Else
            Reply(stream, method, "200 OK", System.IO.File.ReadAllBytes(file), Nothing)
        End If
    End Sub

    Private Sub Forward(ByVal stream As Stream, ByVal method As String, ByVal target As String)
        Dim request As HttpWebRequest = CType(WebRequest.Create(target), HttpWebRequest)
        request.Method = method
        request.Proxy = Nothing
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, HttpWebResponse)
        End Try
        Using body As New MemoryStream()
            response.GetResponseStream().CopyTo(body)
            response.Close()
            Reply(stream, method, CInt(response.StatusCode) & " " & response.StatusDescription, body.ToArray(), "Via: 1.1 stand-in-proxy" & vbCrLf)
        End Using
    End Sub

    Private Sub Reply(ByVal stream As Stream, ByVal method As String, ByVal status As String, ByVal body As Byte(), ByVal extraHeaders As String)
        Dim head As String = "HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & _
            "Content-Type: application/octet-stream" & vbCrLf & extraHeaders & "Connection: close" & vbCrLf & vbCrLf
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(head)
        stream.Write(bytes, 0, bytes.Length)
        If method <> "HEAD" Then stream.Write(body, 0, body.Length)
    End Sub

End Module
