' Stand-in for the three download hosts that src/downloadForm.vb names, which these machines can't
' reach. It listens on 127.0.0.1 as an HTTP proxy: "GET http://host/path?query HTTP/1.1" gets the
' file of the given folder that the last segment of the path names, with its length, or 404.
' Usage: DownloadServer PORT FOLDER [PAUSE]  (PAUSE: milliseconds between 64 KiB pieces, to stand
' for a slow link; 0 if left out)
Module DownloadServer

    Sub Main(ByVal args() As String)
        Dim pause As Integer = If(args.Length > 2, CInt(args(2)), 0)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Serving " & args(1) & " on 127.0.0.1:" & args(0))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client, args(1), pause))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Sub Serve(ByVal client As TcpClient, ByVal folder As String, ByVal pause As Integer)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, System.Text.Encoding.ASCII)
            Dim request() As String = reader.ReadLine().Split(" "c)
            'Skips the headers, up to the empty line that ends them.
            Do While reader.ReadLine() <> ""
            Loop

            Dim path As String = New Uri(request(1)).AbsolutePath
            Dim file As String = IO.Path.Combine(folder, path.Substring(path.LastIndexOf("/"c) + 1))
            If Not IO.File.Exists(file) Then
                Send(stream, "404 Not Found", 0)
                Return
            End If

            Using content As FileStream = IO.File.OpenRead(file)
                Send(stream, "200 OK", content.Length)
                Dim piece(65535) As Byte
                Dim count As Integer = content.Read(piece, 0, piece.Length)
                Try
                    Do While count > 0
                        stream.Write(piece, 0, count)
                        Thread.Sleep(pause)
                        count = content.Read(piece, 0, piece.Length)
                    Loop
                Catch ex As IOException
                    'The client hung up, as the program does when a download is cancelled.
                End Try
            End Using
        End Using
    End Sub

    Sub Send(ByVal stream As NetworkStream, ByVal status As String, ByVal length As Long)
        Dim head() As Byte = System.Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & _
            "Content-Type: application/octet-stream" & vbCrLf & "Content-Length: " & length & vbCrLf & _
            "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
    End Sub

End Module
