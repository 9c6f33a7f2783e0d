''' <summary>
''' Opens FrmPlus from the main window's Plus button, then walks site, sale and item choices against
''' a Home feed with two sales.
''' </summary>
Public Class PlusTests
    <Fact>
    Public Sub ChoosingSiteSaleAndItemShowsTheItem()
        WriteFeed("Home", Sale("Bedroom"), Item("Sheet Set", "29.99", "New", 0), Item("Pillow", "19.99", "Refurbished", 1),
                  Sale("Kitchen"), Item("Mixer", "99.00", "New", 0))
        Dim main As FrmMain = WindowsApplication1.My.MyProject.Forms.FrmMain
        main.Show()
        main.CmdPlus.PerformClick()
        Dim plus As FrmPlus = WindowsApplication1.My.MyProject.Forms.FrmPlus
        ' No feed is served for Wine, so its request ends in an error status.
        plus.CmbSite.SelectedItem = "Wine"
        Assert.Equal(0, plus.LstSale.Items.Count)

        plus.CmbSite.SelectedItem = "Home"
        ' Sale names are the "Sale:" lines without the prefix.
        Assert.Equal(New Object() {"Bedroom", "Kitchen"}, plus.LstSale.Items.Cast(Of Object)().ToArray())
        plus.LstSale.SelectedIndex = 0
        Assert.Equal(New Object() {"Sheet Set", "Pillow"}, plus.LstItem.Items.Cast(Of Object)().ToArray())
        plus.LstItem.SelectedIndex = 1
        Assert.Equal("Pillow", plus.LabTitle.Text)
        Assert.Equal("$19.99 (Refurbished)", plus.LabDetails.Text)
        ' The sold-out field is 1 for Pillow and 0 for Sheet Set, which sets the button text.
        Assert.Equal("Sold Out", plus.Button1.Text)
        Assert.NotNull(plus.PictureBox1.Image)
        plus.LstItem.SelectedIndex = 0
        Assert.Equal("I Want One", plus.Button1.Text)
        plus.Close()
    End Sub
End Class
