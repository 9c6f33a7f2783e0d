' Stand-in for the deal feed host (deals-feed.example), which cannot be had here. It listens on
' 127.0.0.1 and answers each GET with the file under its data folder that the request's path
' names, or 404 when there is none. The program reaches it as its HTTP proxy (http_proxy), so a
' request for http://deals-feed.example/rss/Home.txt gets data/rss/Home.txt.
' Usage: FeedServer.exe <data folder> <port>
Imports System.Net
Imports System.Net.Sockets

Public Module FeedServer
    Sub Main(ByVal args As String())
        Start(args(0), CInt(args(1)))
        Console.WriteLine("Serving " & args(0) & " on 127.0.0.1:" & args(1))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts serving the folder in the background and returns the port (0 takes a free one).
    ''' </summary>
    Public Function Start(ByVal folder As String, ByVal port As Integer) As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim loopThread As New Threading.Thread(
            Sub()
                Do
                    Using client As TcpClient = listener.AcceptTcpClient()
                        Answer(client.GetStream(), folder)
                    End Using
                Loop
            End Sub)
        loopThread.IsBackground = True
        loopThread.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Private Sub Answer(ByVal stream As NetworkStream, ByVal folder As String)
        Dim reader As New IO.StreamReader(stream)
        Dim requestLine As String = reader.ReadLine()
        Do While reader.ReadLine() <> ""
        Loop
        If requestLine Is Nothing Then Exit Sub
        ' A proxy request names the whole address, a direct one only the path; both end up here.
        Dim target As New Uri(New Uri("http://localhost/"), requestLine.Split(" "c)(1))
        Dim file As String = IO.Path.Combine(folder, Uri.UnescapeDataString(target.AbsolutePath).TrimStart("/"c))
        Dim found As Boolean = IO.File.Exists(file)
        Dim body As Byte() = If(found, IO.File.ReadAllBytes(file), New Byte() {})
        Dim status As String = If(found, "200 OK", "404 Not Found")
        Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
