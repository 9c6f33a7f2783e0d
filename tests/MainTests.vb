''' <summary>
''' Drives FrmMain against feeds written into the served folder. Each test starts the window, whose
''' load runs the first check and records each site's title. It then rewrites a feed and sets
''' LastUpdate one short of the threshold, so a single raised tick runs the next check. Results are
''' read from LstSites and from the open popups.
''' </summary>
Public Class MainTests
    ''' <summary>Raises Timer2's Tick, as the timer does once a second.</summary>
    Private Shared Sub Tick(ByVal main As FrmMain)
        ' OnTick is protected, so it is called through reflection; it raises Tick and runs
        ' Timer2_Tick whether or not the timer is enabled.
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.Timer2, {EventArgs.Empty})
    End Sub

    ''' <summary>Titles of the open popups, which are closed.</summary>
    Private Shared Function TakePopups() As String()
        ' The popups are copied to an array first, because closing a form removes it from
        ' OpenForms during the loop.
        Dim popups As FrmPopup() = Application.OpenForms.OfType(Of FrmPopup)().ToArray()
        For Each popup As FrmPopup In popups
            popup.Close()
        Next
        Return popups.Select(Function(popup) popup.LabTitle.Text).ToArray()
    End Function

    Private Shared Function Start(ByVal settings As Opt) As FrmMain
        ' Clears popups left by an earlier test, so this test's counts start from none.
        TakePopups()
        Options = settings
        ' Each popup's Timer1 then waits 10000 ms, so popups stay open until TakePopups reads
        ' them.
        Options.PopTime = 10
        Dim main As New FrmMain()
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub NewItemShowsAPopupOnlyWhenTheSitesPopIsOn()
        WriteFeed("Home", Sale("Bedroom"), Item("Sheet Set", "29.99", "New", 0))
        Dim main As FrmMain = Start(New Opt With {.PopHome = True})
        Assert.Equal("Home: Sheet Set $29.99", main.LstSites.Items(5))
        ' The first check has no previous title, so no item counts as new.
        Assert.Empty(TakePopups())

        WriteFeed("Home", Sale("Bedroom"), Item("Pillow", "19.99", "Refurbished", 0))
        ' The tick raises it to 30, which reaches the threshold outside Light Mode.
        LastUpdate = 29
        Tick(main)
        Dim popup As FrmPopup = Application.OpenForms.OfType(Of FrmPopup)().Single()
        ' The details join the price (title + 1) and the condition (title + 5); the picture comes
        ' from title + 2.
        Assert.Equal({"Home", "Pillow", "$19.99 (Refurbished)"}, {popup.LabSite.Text, popup.LabTitle.Text, popup.LabDetails.Text})
        Assert.NotNull(popup.PictureBox1.Image)
        TakePopups()

        ' NewItem reads Options at each call, so this takes effect at the next check.
        Options.PopHome = False
        WriteFeed("Home", Sale("Bedroom"), Item("Blanket", "9.99", "New", 0))
        LastUpdate = 29
        Tick(main)
        Assert.Equal("Home: Blanket $9.99", main.LstSites.Items(5))
        Assert.Empty(TakePopups())
        main.Close()
    End Sub

    <Fact>
    Public Sub BagOfCrapOnTheFirstSiteTakesItsOwnOptions()
        For Each bocPop As Boolean In {True, False}
            WriteFeed("Woot", Sale("Daily"), Item("Lamp", "5.00", "New", 0))
            ' With true, only PopBOC can give the popup; with false, PopWoot is on but the Bag of
            ' Crap override turns it off.
            Dim main As FrmMain = Start(New Opt With {.PopWoot = Not bocPop, .PopBOC = bocPop})
            WriteFeed("Woot", Sale("Daily"), Item("Bag of CRAP", "1.00", "New", 0))
            LastUpdate = 29
            Tick(main)
            Assert.Equal(If(bocPop, {"Bag of CRAP"}, {}), TakePopups())
            main.Close()
        Next
    End Sub

    <Fact>
    Public Sub LightModeWaitsLongerBetweenChecks()
        WriteFeed("Home", Sale("Bedroom"), Item("Sheet Set", "29.99", "New", 0))
        Dim main As FrmMain = Start(New Opt With {.LightMode = True})
        WriteFeed("Home", Sale("Bedroom"), Item("Pillow", "19.99", "New", 0))
        LastUpdate = 29
        Tick(main)
        ' 30 is below Light Mode's 120, so no check runs and the count is not reset.
        Assert.Equal(30, LastUpdate)
        Assert.Equal("Home: Sheet Set $29.99", main.LstSites.Items(5))
        LastUpdate = 119
        Tick(main)
        Assert.Equal(0, LastUpdate)
        Assert.Equal("Home: Pillow $19.99", main.LstSites.Items(5))
        main.Close()
    End Sub

    <Fact>
    Public Sub UnreachableFeedKeepsItsLineAndTheOtherSitesAreChecked()
        WriteFeed("Woot", Sale("Daily"), Item("Lamp", "5.00", "New", 0))
        WriteFeed("Home", Sale("Bedroom"), Item("Sheet Set", "29.99", "New", 0))
        Dim main As FrmMain = Start(New Opt())
        ' The server then answers 404, so the download throws and only Woot's Try is abandoned.
        IO.File.Delete(IO.Path.Combine(Serve(), "rss", "Woot.txt"))
        WriteFeed("Home", Sale("Bedroom"), Item("Pillow", "19.99", "New", 0))
        LastUpdate = 29
        Tick(main)
        Assert.Equal("Woot: Lamp $5.00", main.LstSites.Items(0))
        Assert.Equal("Home: Pillow $19.99", main.LstSites.Items(5))

        WriteFeed("Woot", Sale("Daily"), Item("Kettle", "6.00", "New", 0))
        LastUpdate = 29
        Tick(main)
        ' Current(0) still holds Lamp, so Kettle is a new item and the line is rewritten.
        Assert.Equal("Woot: Kettle $6.00", main.LstSites.Items(0))
        main.Close()
    End Sub
End Class
