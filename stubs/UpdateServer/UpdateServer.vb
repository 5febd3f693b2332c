' UpdateServer: a stand-in for the vendor's update and news server, reached
' through the standard http_proxy setting (http_proxy=http://127.0.0.1:PORT).
'
' Usage: mono UpdateServer.exe PORT FOLDER
'
' Listens on 127.0.0.1:PORT as a plain HTTP proxy. For every GET, whatever the
' host in the (absolute or relative) URL, it answers with the file of FOLDER
' named by the last segment of the URL path (e.g. version.log, news.txt):
' 200 with its bytes, or 404 when FOLDER has no such file. One connection at a
' time; HTTP/1.0 responses with Connection: close; one line per request on stdout.
Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: UpdateServer.exe PORT FOLDER")
            Return 2
        End If
        Dim folder = Path.GetFullPath(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("UpdateServer on 127.0.0.1:" & args(0) & " serving " & folder)
        Do
            Using client = listener.AcceptTcpClient()
                Try
                    Serve(client, folder)
                Catch ex As Exception
                    Console.WriteLine("error: " & ex.Message)
                End Try
            End Using
        Loop
    End Function

    Sub Serve(client As TcpClient, folder As String)
        client.ReceiveTimeout = 10000
        Dim stream = client.GetStream()
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine = reader.ReadLine()
        If requestLine Is Nothing Then Return
        Do ' skip the headers up to the empty line
            Dim header = reader.ReadLine()
            If String.IsNullOrEmpty(header) Then Exit Do
        Loop
        Dim parts = requestLine.Split(" "c)
        Dim url = If(parts.Length > 1, parts(1), "")
        Dim status = 404, reason = "Not Found"
        Dim body = Encoding.ASCII.GetBytes("Not Found" & vbCrLf)
        If parts(0) = "GET" Then
            Dim pathPart = url.Split("?"c, "#"c)(0)
            Dim name = Uri.UnescapeDataString(pathPart.Substring(pathPart.LastIndexOf("/"c) + 1))
            Dim file = Path.Combine(folder, name)
            If name <> "" AndAlso name.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 AndAlso IO.File.Exists(file) Then
                status = 200 : reason = "OK"
                body = IO.File.ReadAllBytes(file)
            End If
        Else
            status = 405 : reason = "Method Not Allowed"
            body = Encoding.ASCII.GetBytes("Method Not Allowed" & vbCrLf)
        End If
        Dim head = "HTTP/1.0 " & status & " " & reason & vbCrLf &
                   "Content-Type: application/octet-stream" & vbCrLf &
                   "Content-Length: " & body.Length & vbCrLf &
                   "Connection: close" & vbCrLf & vbCrLf
        Dim headBytes = Encoding.ASCII.GetBytes(head)
        stream.Write(headBytes, 0, headBytes.Length)
        stream.Write(body, 0, body.Length)
        stream.Flush()
        client.Client.Shutdown(SocketShutdown.Send)
        Console.WriteLine(parts(0) & " " & url & " -> " & status)
    End Sub
End Module
