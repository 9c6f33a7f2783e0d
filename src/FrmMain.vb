''' <summary>
''' Main window. It reads settings.cfg into Options on load, shows each site's current item and
''' checks the sites for new items, opens the Options dialog and the Plus viewer, and fetches
''' pictures for the other forms.
''' </summary>
Public Class FrmMain
    ''' <summary>The sites that FrmPlus lists, in the order of LstSites' lines.</summary>
    Private ReadOnly Sites As String() = {"Woot", "Accessories", "Electronics", "Computers", "Tools", "Home", "Sport", "Kids", "Shirt", "Wine", "Sellout"}
    ''' <summary>Title of each site's current item at the last check; Nothing before the first.</summary>
    Private ReadOnly Current(Sites.Length - 1) As String

    Private Sub FrmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The same path and line order that FrmOptions.Button1_Click writes. Without the file,
        ' Options keeps its values.
        Dim strFilePath As String = System.Windows.Forms.Application.StartupPath & "\settings.cfg"
        If IO.File.Exists(strFilePath) Then
            Dim FileRead As New IO.StreamReader(strFilePath)
            Options.AlwaysOnTop = FileRead.ReadLine()
            Options.MintoTray = FileRead.ReadLine()
            Options.PopTime = FileRead.ReadLine()
            Options.LightMode = FileRead.ReadLine()
            Options.PopWoot = FileRead.ReadLine()
            Options.SoundWoot = FileRead.ReadLine()
            Options.PopBOC = FileRead.ReadLine()
            Options.SoundBOC = FileRead.ReadLine()
            Options.PopTech = FileRead.ReadLine()
            Options.SoundTech = FileRead.ReadLine()
            Options.PopHome = FileRead.ReadLine()
            Options.SoundHome = FileRead.ReadLine()
            Options.PopSport = FileRead.ReadLine()
            Options.SoundSport = FileRead.ReadLine()
            Options.PopKids = FileRead.ReadLine()
            Options.SoundKids = FileRead.ReadLine()
            Options.PopShirt = FileRead.ReadLine()
            Options.SoundShirt = FileRead.ReadLine()
            Options.PopWine = FileRead.ReadLine()
            Options.SoundWine = FileRead.ReadLine()
            Options.PopSellout = FileRead.ReadLine()
            Options.SoundSellout = FileRead.ReadLine()
            Options.NewItemSoundPath = FileRead.ReadLine()
            Options.BOCSoundPath = FileRead.ReadLine()
            Options.AutoUpdate = FileRead.ReadLine()
            Options.PopTools = FileRead.ReadLine()
            Options.SoundTools = FileRead.ReadLine()
            Options.PopAccessories = FileRead.ReadLine()
            Options.SoundAccessories = FileRead.ReadLine()
            Options.PopComputers = FileRead.ReadLine()
            Options.SoundComputers = FileRead.ReadLine()
            FileRead.Close()
        End If

        Me.TopMost = Options.AlwaysOnTop
        Timer2.Enabled = Options.AutoUpdate
        LstSites.Items.AddRange(Sites)
        CheckSites()
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' LastUpdate counts the seconds since the last check. Light Mode checks less often.
        LastUpdate += 1
        If LastUpdate >= If(Options.LightMode, 120, 30) Then
            LastUpdate = 0
            CheckSites()
        End If
    End Sub

    ''' <summary>
    ''' Reads each site's feed, as FrmPlus.GetPlus does, and shows its current item, the first one.
    ''' A current item other than the previous check's is a new item.
    ''' </summary>
    Private Sub CheckSites()
        For i = 0 To Sites.Length - 1
            Try
                Dim lines As String() = New System.Net.WebClient().DownloadString("http://deals-feed.example/rss/" & Sites(i) & ".txt").Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
                ' The title is the third line after the first "Sale:" line; the other fields
                ' follow at the offsets FrmPlus.ShowItem uses.
                Dim titleLine As Integer = Array.FindIndex(lines, Function(line) line.StartsWith("Sale:")) + 3
                LstSites.Items(i) = Sites(i) & ": " & lines(titleLine) & " $" & lines(titleLine + 1)
                Dim previous As String = Current(i)
                Current(i) = lines(titleLine)
                If previous IsNot Nothing AndAlso previous <> lines(titleLine) Then NewItem(i, lines, titleLine)
            Catch ex As Exception
                ' The site keeps its line and is tried again at the next check.
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Shows a popup and plays a sound for a new item, as the site's Pop and Sound options say. A
    ''' Bag of Crap on the first site has its own two options and sound instead.
    ''' </summary>
    Private Sub NewItem(ByVal site As Integer, ByVal lines As String(), ByVal titleLine As Integer)
        Dim pops As Boolean() = {Options.PopWoot, Options.PopAccessories, Options.PopTech, Options.PopComputers, Options.PopTools, Options.PopHome, Options.PopSport, Options.PopKids, Options.PopShirt, Options.PopWine, Options.PopSellout}
        Dim sounds As Boolean() = {Options.SoundWoot, Options.SoundAccessories, Options.SoundTech, Options.SoundComputers, Options.SoundTools, Options.SoundHome, Options.SoundSport, Options.SoundKids, Options.SoundShirt, Options.SoundWine, Options.SoundSellout}
        Dim pop As Boolean = pops(site)
        Dim sound As Boolean = sounds(site)
        Dim boc As Boolean = site = 0 AndAlso lines(titleLine).IndexOf("Bag of Crap", StringComparison.OrdinalIgnoreCase) >= 0
        If boc Then pop = Options.PopBOC : sound = Options.SoundBOC

        If pop Then
            Dim popup As New FrmPopup()
            popup.LabSite.Text = Sites(site)
            popup.LabTitle.Text = lines(titleLine)
            popup.LabDetails.Text = "$" & lines(titleLine + 1) & " (" & lines(titleLine + 5) & ")"
            LoadImageFromUrl(lines(titleLine + 2), popup.PictureBox1)
            popup.Show()
        End If
        If sound And boc Then
            PlaySound(Options.BOCSoundPath, My.Resources.siren)
        ElseIf sound Then
            PlaySound(Options.NewItemSoundPath, My.Resources.warp)
        End If
    End Sub

    ''' <summary>
    ''' Plays the file, or the built-in sound when the path is "Default", as the Options dialog's
    ''' Test buttons do. A file that cannot be found plays nothing.
    ''' </summary>
    Private Sub PlaySound(ByVal path As String, ByVal builtIn As IO.Stream)
        If path <> "Default" Then
            If IO.File.Exists(path) Then My.Computer.Audio.Play(path, AudioPlayMode.Background)
        Else
            My.Computer.Audio.Play(builtIn, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub FrmMain_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize
        ' Show() on the way back from the tray raises Resize while still minimized; the icon is
        ' still up then, so the window is not hidden again.
        If Me.WindowState = FormWindowState.Minimized And Options.MintoTray And Not NotifyIcon1.Visible Then
            NotifyIcon1.Icon = Me.Icon
            NotifyIcon1.Visible = True
            Me.Hide()
        End If
    End Sub

    Private Sub NotifyIcon1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        NotifyIcon1.Visible = False
    End Sub

    Private Sub CmdOptions_Click(sender As System.Object, e As System.EventArgs) Handles CmdOptions.Click
        FrmOptions.Show()
    End Sub

    Private Sub CmdPlus_Click(sender As System.Object, e As System.EventArgs) Handles CmdPlus.Click
        FrmPlus.Show()
    End Sub

    ''' <summary>
    ''' Fetches a picture over HTTP, as FrmPlus.GetPlus fetches its feed, and shows it in the box.
    ''' A picture that cannot be fetched leaves the box empty.
    ''' </summary>
    Public Sub LoadImageFromUrl(ByVal url As String, ByVal box As PictureBox)
        box.Image = Nothing
        Try
            box.Image = Image.FromStream(New IO.MemoryStream(New System.Net.WebClient().DownloadData(url)))
        Catch ex As Exception
        End Try
    End Sub
End Class
