' Stand-in for the update and news server and for the internet that the program asks, which
' can't be had here: a small HTTP server on 127.0.0.1 that the program reaches as its proxy
' (http_proxy). It answers each request with the file under its folder named by the requested
' address, host then path and query, with "?" written as "_" ("/" alone as index.html), and
' 404 where there is none.
Public Module Server
    ''' <summary>
    ''' Server.exe [PORT [FOLDER]]: serves FOLDER, by default web beside the program, on PORT,
    ''' by default 8642, until the process is ended.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8642)
        Dim folder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "web"))
        Start(port, folder)
        Console.WriteLine("Serving " & folder & " on 127.0.0.1:" & port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts answering on 127.0.0.1 at the port (0 picks a free one) on a background thread,
    ''' until the returned listener is stopped.
    ''' </summary>
    Public Function Start(ByVal port As Integer, ByVal folder As String) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim worker As New Thread(Sub() Serve(listener, folder)) With {.IsBackground = True}
        worker.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal listener As TcpListener, ByVal folder As String)
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch stopped As SocketException
                Return
            Catch stopped As ObjectDisposedException
                Return
            End Try
            Using client
                Answer(client.GetStream(), folder)
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal stream As NetworkStream, ByVal folder As String)
        Dim reader As New StreamReader(stream)
        Dim target As String = reader.ReadLine().Split(" "c)(1)
        Dim host As String = ""
        Dim header As String = reader.ReadLine()
        Do While Not String.IsNullOrEmpty(header)
            If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim()
            header = reader.ReadLine()
        Loop
        Dim address As New Uri(New Uri("http://" & host & "/"), target)
        Dim name As String = address.Host & address.AbsolutePath & address.Query.Replace("?", "_")
        If name.EndsWith("/") Then name &= "index.html"
        Dim file As String = Path.Combine(folder, name.Replace("/"c, Path.DirectorySeparatorChar))
        Dim status As String = "200 OK"
        Dim body As Byte() = Nothing
        If IO.File.Exists(file) Then
            body = IO.File.ReadAllBytes(file)
        Else
            status = "404 Not Found"
            body = Text.Encoding.ASCII.GetBytes("Not Found")
        End If
        Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
