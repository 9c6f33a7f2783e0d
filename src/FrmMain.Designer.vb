<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CmdOptions = New System.Windows.Forms.Button()
        Me.CmdPlus = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.LstSites = New System.Windows.Forms.ListBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SuspendLayout()
        '
        'CmdOptions
        '
        Me.CmdOptions.Location = New System.Drawing.Point(12, 12)
        Me.CmdOptions.Name = "CmdOptions"
        Me.CmdOptions.Size = New System.Drawing.Size(100, 23)
        Me.CmdOptions.TabIndex = 0
        Me.CmdOptions.Text = "Options"
        Me.CmdOptions.UseVisualStyleBackColor = True
        '
        'CmdPlus
        '
        Me.CmdPlus.Location = New System.Drawing.Point(118, 12)
        Me.CmdPlus.Name = "CmdPlus"
        Me.CmdPlus.Size = New System.Drawing.Size(100, 23)
        Me.CmdPlus.TabIndex = 1
        Me.CmdPlus.Text = "Plus Sales"
        Me.CmdPlus.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'LstSites
        '
        Me.LstSites.FormattingEnabled = True
        Me.LstSites.Location = New System.Drawing.Point(12, 41)
        Me.LstSites.Name = "LstSites"
        Me.LstSites.Size = New System.Drawing.Size(340, 147)
        Me.LstSites.TabIndex = 2
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "Deal Watcher"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 200)
        Me.Controls.Add(Me.LstSites)
        Me.Controls.Add(Me.CmdPlus)
        Me.Controls.Add(Me.CmdOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "Deal Watcher"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdOptions As System.Windows.Forms.Button
    Friend WithEvents CmdPlus As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents LstSites As System.Windows.Forms.ListBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
End Class
