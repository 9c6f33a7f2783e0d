''' <summary>
''' Downloads a plain-text deals feed for the site picked in CmbSite and keeps it in TxtData, which
''' every later step reparses. GetPlus lists sale headers, GetItems lists the item titles under a
''' chosen sale, and ShowItem fills the detail group from the lines that follow a title. Buyit holds
''' the shown item's link until Button1 opens it.
''' </summary>
Public Class FrmPlus
    Dim Buyit As String = ""
    Private Sub FrmPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.TopMost = True
    End Sub

    Private Sub FrmPlus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BringToFront()
    End Sub

    Public Sub GetPlus(ByVal type)
        TxtData.Clear()
        LstSale.Items.Clear()
        LstItem.Items.Clear()
        Try
            ' The selected site text goes into the URL unchanged as the file name; only
            ' WebException is caught, so other failures propagate to the caller.
            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("http://deals-feed.example/rss/" & type & ".txt")
            Dim response As System.Net.HttpWebResponse = request.GetResponse()
            Dim reader As New System.IO.StreamReader(response.GetResponseStream())
            Me.TxtData.Text = reader.ReadToEnd()
            reader.Close()
            response.Close()
        Catch ex As System.Net.WebException
            ' An unreachable feed or an error status leaves the lists empty.
            Exit Sub
        End Try
        Dim line As String = ""
        For i = 0 To Me.TxtData.Lines.Count - 1
            line = Me.TxtData.Lines(i)
            If line.StartsWith("Sale:") Then
                ' Replace strips every "Sale:" in the line, so "Sale:Spring" is listed as
                ' "Spring", and GetItems later finds that header again by substring match.
                line = line.Replace("Sale:", "")
                Me.LstSale.Items.Add(line)
            End If
        Next


    End Sub

  

    Private Sub CmbSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSite.SelectedIndexChanged
        If CmbSite.Text = "" Then Exit Sub
        GetPlus(CmbSite.Text)
    End Sub

    Private Sub LstSale_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstSale.SelectedIndexChanged
        If LstSale.Text = "" Then Exit Sub
        GetItems(LstSale.Text)
    End Sub

    Public Sub GetItems(ByVal sale)
        LstItem.Items.Clear()
        Dim line As String = ""
        Dim found As Integer = 0
        Dim itemLine As Integer = 0
        For i = 0 To Me.TxtData.Lines.Count - 1
            ' This tests the line read on the previous pass, so the search ends one pass after
            ' reaching the next header; blanking line on a match keeps the matched header itself
            ' from ending it.
            If found <> 0 And line.Contains("Sale") Then Exit Sub
            line = Me.TxtData.Lines(i)
            If line.Contains(sale) Then found = 1 : i = i + 3 : line = ""
            If found = 1 Then itemLine = itemLine + 1
            ' Items are seven lines long and itemLine counts within one, so only each item's first
            ' line, its title, is listed.
            If itemLine = 1 And Not Me.TxtData.Lines(i).Contains("Sale:") Then Me.LstItem.Items.Add(Me.TxtData.Lines(i))
            If itemLine = 7 Then itemLine = 0
        Next
    End Sub

    Public Sub ShowItem(ByVal item)
        For i = 0 To Me.TxtData.Lines.Count - 1
            ' The match is exact, so the first of repeated titles wins, and its fields are read at
            ' fixed offsets after it.
            If Me.TxtData.Lines(i) = item Then
                Me.LabTitle.Text = Me.TxtData.Lines(i)
                Me.LabDetails.Text = "$" & Me.TxtData.Lines(i + 1) & " (" & Me.TxtData.Lines(i + 5) & ")"
                Buyit = Me.TxtData.Lines(i + 3)
                FrmMain.LoadImageFromUrl(Me.TxtData.Lines(i + 2), PictureBox1)
                ' If Val of the line at offset 6 is 1, the item shows as sold out; any other
                ' value, including text Val cannot parse, shows the buy label.
                If Val(Me.TxtData.Lines(i + 6)) = 1 Then
                    Me.Button1.Text = "Sold Out"
                Else
                    Me.Button1.Text = "I Want One"
                End If
                Exit Sub
            End If
        Next

    End Sub

    Private Sub LstItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstItem.SelectedIndexChanged
        If LstItem.Text = "" Then GroupBox1.Visible = False : Exit Sub
        GroupBox1.Visible = True
        ShowItem(Me.LstItem.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Buyit = "" Then Exit Sub
        If Not (Buyit.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse Buyit.StartsWith("https://", StringComparison.OrdinalIgnoreCase)) Then Exit Sub
        ' Dropping TopMost first keeps the form from covering the window the link opens; clicking
        ' the form sets it again.
        Me.TopMost = False
        System.Diagnostics.Process.Start(Buyit)
    End Sub
End Class
