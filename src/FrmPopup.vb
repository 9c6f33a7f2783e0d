''' <summary>
''' Popup for a new item, filled by FrmMain. It closes itself after Options.PopTime seconds.
''' </summary>
Public Class FrmPopup
    Private Sub FrmPopup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = Options.PopTime * 1000
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub
End Class
