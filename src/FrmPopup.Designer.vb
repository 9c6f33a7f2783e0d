<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPopup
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
        Me.LabSite = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabTitle = New System.Windows.Forms.Label()
        Me.LabDetails = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabSite
        '
        Me.LabSite.Location = New System.Drawing.Point(6, 6)
        Me.LabSite.Name = "LabSite"
        Me.LabSite.Size = New System.Drawing.Size(245, 16)
        Me.LabSite.TabIndex = 0
        Me.LabSite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(31, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 113)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LabTitle
        '
        Me.LabTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTitle.Location = New System.Drawing.Point(6, 141)
        Me.LabTitle.Name = "LabTitle"
        Me.LabTitle.Size = New System.Drawing.Size(245, 16)
        Me.LabTitle.TabIndex = 2
        Me.LabTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabDetails
        '
        Me.LabDetails.Location = New System.Drawing.Point(6, 160)
        Me.LabDetails.Name = "LabDetails"
        Me.LabDetails.Size = New System.Drawing.Size(245, 16)
        Me.LabDetails.TabIndex = 3
        Me.LabDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(257, 184)
        Me.Controls.Add(Me.LabDetails)
        Me.Controls.Add(Me.LabTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabSite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmPopup"
        Me.ShowInTaskbar = False
        Me.Text = "New Item"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabSite As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabTitle As System.Windows.Forms.Label
    Friend WithEvents LabDetails As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
