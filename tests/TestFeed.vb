''' <summary>
''' Serves a temporary folder of feeds and pictures from loopback through the feed stand-in, and
''' points the program's web requests at it as their proxy.
''' </summary>
Module TestFeed
    Private folder As String

    Public Function Serve() As String
        If folder Is Nothing Then
            folder = IO.Path.Combine(IO.Path.GetTempPath(), "feed-" & Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(IO.Path.Combine(folder, "rss"))
            IO.Directory.CreateDirectory(IO.Path.Combine(folder, "pics"))
            Using picture As New Bitmap(4, 3)
                picture.Save(IO.Path.Combine(folder, "pics", "p.png"), Imaging.ImageFormat.Png)
            End Using
            Dim port As Integer = FeedServer.FeedServer.Start(folder, 0)
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", port)
        End If
        Return folder
    End Function

    ''' <summary>Writes a site's feed from "Sale:" lines and items (title, price, condition, sold-out).</summary>
    Public Sub WriteFeed(ByVal site As String, ByVal ParamArray lines As String())
        IO.File.WriteAllText(IO.Path.Combine(Serve(), "rss", site & ".txt"), String.Join(vbCrLf, lines))
    End Sub

    Public Function Sale(ByVal name As String) As String
        Return "Sale:" & name & vbCrLf & "Ends soon" & vbCrLf & "While they last"
    End Function

    Public Function Item(ByVal title As String, ByVal price As String, ByVal condition As String, ByVal soldOut As Integer) As String
        Return String.Join(vbCrLf, title, price, "http://deals-feed.example/pics/p.png", "http://deals-feed.example/item/" & title, "Ships soon", condition, soldOut)
    End Function
End Module
