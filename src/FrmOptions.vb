' Lets the user view and change notification settings held in the shared Options object, which the
' load handler copies into check boxes, a numeric popup timer and two sound-path boxes. There are
' two ways to commit. The notifications apply button only copies control states back into Options,
' while Button1 first writes them to settings.cfg beside the executable and then copies them. Both
' then push the always-on-top and auto-update choices onto FrmMain and close the form. Sound paths
' use the literal text "Default" to mean a built-in resource sound, and the test buttons honour
' that.
Imports System.IO

Public Class FrmOptions
    ''' <summary>
    ''' Clicking this label shows help text for the light-mode option, and Label3 does the same for
    ''' the popup timer.
    ''' </summary>
    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        MsgBox("Light Mode reduces the frequency in which the program checks for updates.  If your connection speed is slow, or have limited bandwidth, you may want to enable this option", MsgBoxStyle.Information, "Light Mode")
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        MsgBox("This setting should be used to change the length (in seconds) that the popup window for a new item should be displayed for.", MsgBoxStyle.Information, "Popup Timer")
    End Sub

    ''' <summary>
    ''' Commits the current control states to Options for this session without writing settings.cfg,
    ''' unlike Button1. CInt of a CheckState gives 0 for Unchecked, 1 for Checked and 2 for
    ''' Indeterminate.
    ''' </summary>
    Private Sub CmdApplyNotifications_Click(sender As System.Object, e As System.EventArgs) Handles CmdApplyNotifications.Click
        Options.AlwaysOnTop = CInt(ChkTop.CheckState)
        Options.MintoTray = CInt(ChkTray.CheckState)
        Options.PopTime = CInt(NumPopTimer.Value)
        Options.LightMode = CInt(ChkLightMode.CheckState)

        Options.PopWoot = CInt(ChkWootPop.CheckState)
        Options.SoundWoot = CInt(ChkWootSound.CheckState)
        Options.SoundAccessories = CInt(ChkAccessoriesSound.CheckState)
        Options.PopAccessories = CInt(ChkAccessoriesPop.CheckState)
        Options.PopBOC = CInt(ChkBOCPop.CheckState)
        Options.SoundBOC = CInt(ChkBOCSound.CheckState)
        Options.PopTech = CInt(ChkTechPop.CheckState)
        Options.SoundTech = CInt(ChkTechSound.CheckState)
        Options.PopHome = CInt(ChkHomePop.CheckState)
        Options.SoundHome = CInt(ChkHomeSound.CheckState)
        Options.PopSport = CInt(ChkSportPop.CheckState)
        Options.SoundSport = CInt(ChkSportSound.CheckState)
        Options.PopKids = CInt(ChkKidsPop.CheckState)
        Options.SoundKids = CInt(ChkKidsSound.CheckState)
        Options.PopShirt = CInt(ChkShirtPop.CheckState)
        Options.SoundShirt = CInt(ChkShirtSound.CheckState)
        Options.PopWine = CInt(ChkWinePop.CheckState)
        Options.SoundWine = CInt(ChkWineSound.CheckState)
        Options.PopSellout = CInt(ChkSelloutPop.CheckState)
        Options.SoundSellout = CInt(ChkSelloutSound.CheckState)
        Options.NewItemSoundPath = TxtNewItemSound.Text
        Options.BOCSoundPath = TxtBOCSound.Text
        Options.AutoUpdate = CInt(ChkAutoUpdate.CheckState)
        Options.PopTools = CInt(ChkToolsPop.CheckState)
        Options.SoundTools = CInt(ChkToolsSound.CheckState)
        Options.SoundComputers = CInt(ChkComputersSound.CheckState)
        Options.PopComputers = CInt(ChkComputersPop.CheckState)

        ' Applied at once to the open main form; in this test any nonzero stored state counts as
        ' True.
        If Options.AlwaysOnTop Then
            FrmMain.TopMost = True
        Else
            FrmMain.TopMost = False
        End If

        ' FrmMain's Timer2 is enabled or disabled to follow the auto-update box.
        If Options.AutoUpdate = True Then
            FrmMain.Timer2.Enabled = True
        Else
            FrmMain.Timer2.Enabled = False
        End If
       

        Me.Close()

    End Sub

    ''' <summary>
    ''' Fills the controls from Options. Setting Checked from a numeric value treats 0 as unchecked
    ''' and any other value as checked.
    ''' </summary>
    Private Sub FrmOptions_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Keeps this dialog above the main form, which the apply handlers may themselves make
        ' TopMost.
        Me.TopMost = True

        ' The assignments run in order inside one Try, so the first one that throws skips all the
        ' rest. For example, a PopTime outside the NumericUpDown's Minimum to Maximum range raises
        ' ArgumentOutOfRangeException, and every control after it keeps its designer default.
        Try
            ChkTop.Checked = Options.AlwaysOnTop
            ChkTray.Checked = Options.MintoTray
            NumPopTimer.Value = Options.PopTime
            ChkLightMode.Checked = Options.LightMode
            ChkWootPop.Checked = Options.PopWoot
            ChkWootSound.Checked = Options.SoundWoot
            ChkBOCPop.Checked = Options.PopBOC
            ChkBOCSound.Checked = Options.SoundBOC
            ChkTechPop.Checked = Options.PopTech
            ChkTechSound.Checked = Options.SoundTech

            ChkAccessoriesPop.Checked = Options.PopAccessories
            ChkAccessoriesSound.Checked = Options.SoundAccessories

            ChkComputersPop.Checked = Options.PopComputers
            ChkComputersSound.Checked = Options.SoundComputers

            ChkToolsPop.Checked = Options.PopTools
            ChkToolsSound.Checked = Options.SoundTools

            ChkHomePop.Checked = Options.PopHome
            ChkHomeSound.Checked = Options.SoundHome
            ChkSportPop.Checked = Options.PopSport
            ChkSportSound.Checked = Options.SoundSport
            ChkKidsPop.Checked = Options.PopKids
            ChkKidsSound.Checked = Options.SoundKids
            ChkShirtPop.Checked = Options.PopShirt
            ChkShirtSound.Checked = Options.SoundShirt
            ChkWinePop.Checked = Options.PopWine
            ChkWineSound.Checked = Options.SoundWine
            ChkSelloutPop.Checked = Options.PopSellout
            ChkSelloutSound.Checked = Options.SoundSellout
            TxtNewItemSound.Text = Options.NewItemSoundPath
            TxtBOCSound.Text = Options.BOCSoundPath
            ChkAutoUpdate.Checked = Options.AutoUpdate

        Catch ex As Exception
            ' Falls back to a 15-second timer; the other controls are not restored here.
            NumPopTimer.Value = 15

        End Try

    End Sub

    ''' <summary>
    ''' Cancel path: closes without touching Options or the file.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' FileName is cleared before the dialog opens so that a cancelled dialog leaves it empty and
    ''' the text box keeps its old path. The ShowDialog result itself is not checked.
    ''' </summary>
    Private Sub CmdBrowseNew_Click(sender As System.Object, e As System.EventArgs) Handles CmdBrowseNew.Click
        OpenFileDialog1.Filter = "WAV Files|*.wav"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Title = "Browse for Notification Sound"
        OpenFileDialog1.ShowDialog()

        ' CheckFileExists is the dialog's own setting, not a test of the chosen file, so the
        ' non-empty FileName is what decides. And evaluates both sides.
        If OpenFileDialog1.CheckFileExists = True And OpenFileDialog1.FileName <> "" Then
            TxtNewItemSound.Text = OpenFileDialog1.FileName
        End If


    End Sub

    ''' <summary>
    ''' Same flow as the new-item browse, but it fills the BOC sound box.
    ''' </summary>
    Private Sub CmdBrowseBOC_Click(sender As System.Object, e As System.EventArgs) Handles CmdBrowseBOC.Click
        OpenFileDialog1.Filter = "WAV Files|*.wav"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Title = "Browse for Alarm Sound"
        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.CheckFileExists = True And OpenFileDialog1.FileName <> "" Then
            TxtBOCSound.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' The word Default is a marker for the built-in sound rather than a path, and it is kept and
    ''' saved as literal text.
    ''' </summary>
    Private Sub CmdNewDefault_Click(sender As System.Object, e As System.EventArgs) Handles CmdNewDefault.Click
        TxtNewItemSound.Text = "Default"
    End Sub

    Private Sub CmdDefaultBOC_Click(sender As System.Object, e As System.EventArgs) Handles CmdDefaultBOC.Click
        TxtBOCSound.Text = "Default"
    End Sub

    ''' <summary>
    ''' Previews the new-item sound without saving it. A real path plays only if File.Exists finds
    ''' it; otherwise a warning names the missing path. The Default marker plays the embedded warp
    ''' resource. Background mode returns at once, so the dialog stays responsive.
    ''' </summary>
    Private Sub CmdTestNew_Click(sender As System.Object, e As System.EventArgs) Handles CmdTestNew.Click
        If TxtNewItemSound.Text <> "Default" Then
            If File.Exists(TxtNewItemSound.Text) Then
                My.Computer.Audio.Play(TxtNewItemSound.Text, AudioPlayMode.Background)
            Else
                MsgBox("Could not find the file " & TxtNewItemSound.Text, MsgBoxStyle.Exclamation, "New Item Sound")
            End If
        Else
            My.Computer.Audio.Play(My.Resources.warp, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Same preview logic for the BOC sound, with the siren resource as its default.
    ''' </summary>
    Private Sub CmdTestBOC_Click(sender As System.Object, e As System.EventArgs) Handles CmdTestBOC.Click
        If TxtBOCSound.Text <> "Default" Then
            If File.Exists(TxtBOCSound.Text) Then
                My.Computer.Audio.Play(TxtBOCSound.Text, AudioPlayMode.Background)
            Else
                MsgBox("Could not find the file " & TxtBOCSound.Text, MsgBoxStyle.Exclamation, "BOC Sound")
            End If
        Else
            My.Computer.Audio.Play(My.Resources.siren, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Saves to disk, then applies the same values to Options and FrmMain as the notifications
    ''' apply button, and closes the form.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' settings.cfg sits in the application's startup folder. If that folder cannot be written,
        ' the StreamWriter constructor throws and nothing is saved or applied.
        Dim strFilePath As String = System.Windows.Forms.Application.StartupPath & "\settings.cfg"
        Dim FileWrite As StreamWriter

        
        ' This StreamWriter constructor replaces any existing file rather than appending to it.
        FileWrite = New StreamWriter(strFilePath)


        FileWrite.WriteLine(CInt(ChkTop.CheckState))
        FileWrite.WriteLine(CInt(ChkTray.CheckState))
        ' Val turns the Decimal value into a Double, so a timer of 15 is written as 15 with no
        ' decimal part.
        FileWrite.WriteLine(Val(NumPopTimer.Value))
        FileWrite.WriteLine(CInt(ChkLightMode.CheckState))
        FileWrite.WriteLine(CInt(ChkWootPop.CheckState))
        FileWrite.WriteLine(CInt(ChkWootSound.CheckState))
        FileWrite.WriteLine(CInt(ChkBOCPop.CheckState))
        FileWrite.WriteLine(CInt(ChkBOCSound.CheckState))
        FileWrite.WriteLine(CInt(ChkTechPop.CheckState))
        FileWrite.WriteLine(CInt(ChkTechSound.CheckState))
        FileWrite.WriteLine(CInt(ChkHomePop.CheckState))
        FileWrite.WriteLine(CInt(ChkHomeSound.CheckState))
        FileWrite.WriteLine(CInt(ChkSportPop.CheckState))
        FileWrite.WriteLine(CInt(ChkSportSound.CheckState))
        FileWrite.WriteLine(CInt(ChkKidsPop.CheckState))
        FileWrite.WriteLine(CInt(ChkKidsSound.CheckState))
        FileWrite.WriteLine(CInt(ChkShirtPop.CheckState))
        FileWrite.WriteLine(CInt(ChkShirtSound.CheckState))
        FileWrite.WriteLine(CInt(ChkWinePop.CheckState))
        FileWrite.WriteLine(CInt(ChkWineSound.CheckState))
        FileWrite.WriteLine(CInt(ChkSelloutPop.CheckState))
        FileWrite.WriteLine(CInt(ChkSelloutSound.CheckState))
        FileWrite.WriteLine(TxtNewItemSound.Text)
        FileWrite.WriteLine(TxtBOCSound.Text)
        FileWrite.WriteLine(CInt(ChkAutoUpdate.CheckState))
        FileWrite.WriteLine(CInt(ChkToolsPop.CheckState))
        FileWrite.WriteLine(CInt(ChkToolsSound.CheckState))
        FileWrite.WriteLine(CInt(ChkAccessoriesPop.CheckState))
        FileWrite.WriteLine(CInt(ChkAccessoriesSound.CheckState))
        FileWrite.WriteLine(CInt(ChkComputersPop.CheckState))
        FileWrite.WriteLine(CInt(ChkComputersSound.CheckState))

        ' Close flushes the buffered lines to disk and releases the file.
        FileWrite.Close()

        ' Options is updated only after the file is closed, so a write failure leaves the
        ' in-memory settings unchanged.
        Options.AlwaysOnTop = CInt(ChkTop.CheckState)
        Options.MintoTray = CInt(ChkTray.CheckState)
        Options.PopTime = CInt(NumPopTimer.Value)
        Options.LightMode = CInt(ChkLightMode.CheckState)
        Options.PopWoot = CInt(ChkWootPop.CheckState)
        Options.SoundWoot = CInt(ChkWootSound.CheckState)
        Options.PopBOC = CInt(ChkBOCPop.CheckState)
        Options.SoundBOC = CInt(ChkBOCSound.CheckState)
        Options.PopTech = CInt(ChkTechPop.CheckState)
        Options.SoundTech = CInt(ChkTechSound.CheckState)
        Options.SoundComputers = CInt(ChkComputersSound.CheckState)
        Options.PopComputers = CInt(ChkComputersPop.CheckState)
        Options.PopAccessories = CInt(ChkAccessoriesPop.CheckState)
        Options.SoundAccessories = CInt(ChkAccessoriesSound.CheckState)
        Options.PopHome = CInt(ChkHomePop.CheckState)
        Options.SoundHome = CInt(ChkHomeSound.CheckState)
        Options.PopSport = CInt(ChkSportPop.CheckState)
        Options.SoundSport = CInt(ChkSportSound.CheckState)
        Options.PopKids = CInt(ChkKidsPop.CheckState)
        Options.SoundKids = CInt(ChkKidsSound.CheckState)
        Options.PopShirt = CInt(ChkShirtPop.CheckState)
        Options.SoundShirt = CInt(ChkShirtSound.CheckState)
        Options.PopWine = CInt(ChkWinePop.CheckState)
        Options.SoundWine = CInt(ChkWineSound.CheckState)
        Options.PopSellout = CInt(ChkSelloutPop.CheckState)
        Options.SoundSellout = CInt(ChkSelloutSound.CheckState)
        Options.PopTools = CInt(ChkToolsPop.CheckState)
        Options.SoundTools = CInt(ChkToolsSound.CheckState)

        Options.NewItemSoundPath = TxtNewItemSound.Text
        Options.BOCSoundPath = TxtBOCSound.Text
        Options.AutoUpdate = CInt(ChkAutoUpdate.CheckState)

        ' Same live effect on FrmMain as in the notifications apply handler.
        If Options.AlwaysOnTop Then
            FrmMain.TopMost = True
        Else
            FrmMain.TopMost = False
        End If

        If Options.AutoUpdate = True Then
            FrmMain.Timer2.Enabled = True
        Else
            FrmMain.Timer2.Enabled = False
        End If

        Me.Close()
    End Sub

    Private Sub CmdAlerts_Click(sender As System.Object, e As System.EventArgs) Handles CmdAlerts.Click
       
        ' Asks a system-modal yes/no question. On Yes, Process.Start hands the account page
        ' address to the shell, which opens it in the default browser; on No nothing else happens.
        Dim yn As MsgBoxResult = MsgBox("Woot Stalker allows you to get notified when a woot-off starts, or when a new item is added that contains a keyword you are monitoring.  To use this feature, you must sign up and log in to the Woot Stalker online.  Would you like to do this now?", MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo, "Set up Alerts?")

        If yn = MsgBoxResult.Yes Then
            Process.Start("http://alerts-site.example/myaccount.php")
        Else
            Exit Sub
        End If
    End Sub
End Class
