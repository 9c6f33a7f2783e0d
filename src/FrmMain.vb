''' <summary>
''' Main window. It reads settings.cfg into Options on load, opens the Options dialog and the Plus
''' viewer, and fetches pictures for the other forms.
''' </summary>
Public Class FrmMain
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
            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(url)
            Dim response As System.Net.HttpWebResponse = request.GetResponse()
            Dim picture As New IO.MemoryStream()
            response.GetResponseStream().CopyTo(picture)
            response.Close()
            box.Image = Image.FromStream(picture)
        Catch ex As Exception
        End Try
    End Sub
End Class
