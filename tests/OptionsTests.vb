''' <summary>
''' Drives the Options dialog. Button1 writes settings.cfg, and the next FrmMain load reads it back.
''' CmdApplyNotifications copies the dialog into Options and onto the main window. Tests that save
''' delete the file in Finally, so no later FrmMain load reads their settings.
''' </summary>
Public Class OptionsTests
    Private Shared Function CheckBoxes(ByVal parent As Control) As IEnumerable(Of CheckBox)
        ' Takes direct check boxes first, then recurses into every child control, so boxes inside
        ' group containers are found too.
        Return parent.Controls.OfType(Of CheckBox)().Concat(parent.Controls.Cast(Of Control)().SelectMany(AddressOf CheckBoxes))
    End Function

    <Fact>
    Public Sub SaveAsDefaultIsReadBackByTheNextStart()
        ' The new FrmMain below runs a check on load, so web requests must already go to the local
        ' server.
        Serve()
        Options = New Opt()
        Dim dialog As New FrmOptions()
        dialog.Show()
        ' Neighbouring boxes differ, so a line read into the wrong field shows.
        Dim n As Integer = 0
        For Each box As CheckBox In CheckBoxes(dialog)
            n += 1
            box.Checked = n Mod 2 = 0
        Next
        dialog.NumPopTimer.Value = 25
        dialog.TxtNewItemSound.Text = "new.wav"
        dialog.TxtBOCSound.Text = "Default"
        Dim settings As String = Application.StartupPath & "\settings.cfg"
        Try
            dialog.Button1.PerformClick()
            Dim saved As Opt = Options

            ' A fresh Opt makes the equality hold only if load restores every field from the file
            ' in the order it was written.
            Options = New Opt()
            Dim nextStart As New FrmMain()
            nextStart.Show()
            Assert.Equal(saved, Options)
            ' Load applies these two options to the window as well as to Options.
            Assert.Equal(Options.AlwaysOnTop, nextStart.TopMost)
            Assert.Equal(Options.AutoUpdate, nextStart.Timer2.Enabled)
            nextStart.Close()
        Finally
            IO.File.Delete(settings)
        End Try
    End Sub

    <Fact>
    Public Sub ApplySetsTopMostAndAutoUpdateOnTheMainWindow()
        ' Apply is checked on the default instance of the main window; both values are tried, so
        ' neither passes by default.
        Dim main As FrmMain = WindowsApplication1.My.MyProject.Forms.FrmMain
        For Each choice As Boolean In {True, False}
            Dim dialog As New FrmOptions()
            dialog.Show()
            dialog.ChkTop.Checked = choice
            dialog.ChkAutoUpdate.Checked = choice
            dialog.CmdApplyNotifications.PerformClick()
            Assert.Equal(choice, main.TopMost)
            Assert.Equal(choice, main.Timer2.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub ApplyRightAfterOpeningKeepsEveryOption()
        Options = New Opt() With {.PopTime = 20, .NewItemSoundPath = "Default", .BOCSoundPath = "Default"}
        Dim opened As Opt = Options
        Dim dialog As New FrmOptions()
        dialog.Show()
        dialog.CmdApplyNotifications.PerformClick()
        ' Opening the dialog fills its controls from Options; any field the dialog does not fill
        ' and write back would differ here.
        Assert.Equal(opened, Options)
    End Sub

    <Fact>
    Public Sub ApplyAndSaveCarrySelloutAndToolsIntoOptions()
        Try
            For Each save As Boolean In {False, True}
                Options = New Opt()
                Dim dialog As New FrmOptions()
                dialog.Show()
                dialog.ChkSelloutPop.Checked = True
                dialog.ChkSelloutSound.Checked = True
                dialog.ChkToolsPop.Checked = True
                dialog.ChkToolsSound.Checked = True
                ' The first pass uses Apply and the second uses Save, so both paths are checked
                ' for these four fields.
                If save Then dialog.Button1.PerformClick() Else dialog.CmdApplyNotifications.PerformClick()
                Assert.True(Options.PopSellout And Options.SoundSellout And Options.PopTools And Options.SoundTools)
            Next
        Finally
            IO.File.Delete(Application.StartupPath & "\settings.cfg")
        End Try
    End Sub
End Class
