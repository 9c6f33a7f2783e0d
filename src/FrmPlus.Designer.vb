<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPlus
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
        Me.CmbSite = New System.Windows.Forms.ComboBox
        Me.TxtData = New System.Windows.Forms.TextBox
        Me.LstSale = New System.Windows.Forms.ListBox
        Me.LstItem = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.LabDetails = New System.Windows.Forms.Label
        Me.LabTitle = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmbSite
        '
        Me.CmbSite.FormattingEnabled = True
        Me.CmbSite.Items.AddRange(New Object() {"Woot", "Accessories", "Electronics", "Computers", "Tools", "Home", "Sport", "Kids", "Shirt", "Wine", "Sellout"})
        Me.CmbSite.Location = New System.Drawing.Point(12, 22)
        Me.CmbSite.Name = "CmbSite"
        Me.CmbSite.Size = New System.Drawing.Size(137, 21)
        Me.CmbSite.TabIndex = 1
        '
        'TxtData
        '
        Me.TxtData.Location = New System.Drawing.Point(12, 49)
        Me.TxtData.Multiline = True
        Me.TxtData.Name = "TxtData"
        Me.TxtData.Size = New System.Drawing.Size(363, 94)
        Me.TxtData.TabIndex = 2
        Me.TxtData.Visible = False
        '
        'LstSale
        '
        Me.LstSale.FormattingEnabled = True
        Me.LstSale.Location = New System.Drawing.Point(12, 48)
        Me.LstSale.Name = "LstSale"
        Me.LstSale.Size = New System.Drawing.Size(363, 95)
        Me.LstSale.TabIndex = 3
        '
        'LstItem
        '
        Me.LstItem.FormattingEnabled = True
        Me.LstItem.Location = New System.Drawing.Point(12, 149)
        Me.LstItem.Name = "LstItem"
        Me.LstItem.Size = New System.Drawing.Size(363, 95)
        Me.LstItem.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.LabDetails)
        Me.GroupBox1.Controls.Add(Me.LabTitle)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(400, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(257, 228)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sale Detail"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(31, 194)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 20)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "I Want One"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabDetails
        '
        Me.LabDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabDetails.Location = New System.Drawing.Point(6, 163)
        Me.LabDetails.Name = "LabDetails"
        Me.LabDetails.Size = New System.Drawing.Size(245, 16)
        Me.LabDetails.TabIndex = 2
        Me.LabDetails.Text = "Price/Condition"
        Me.LabDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabTitle
        '
        Me.LabTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabTitle.Location = New System.Drawing.Point(6, 137)
        Me.LabTitle.Name = "LabTitle"
        Me.LabTitle.Size = New System.Drawing.Size(245, 16)
        Me.LabTitle.TabIndex = 1
        Me.LabTitle.Text = "Sale Item"
        Me.LabTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(35, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 113)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(155, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Choose a Site to Browse Plus Sales"
        '
        'FrmPlus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 253)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LstItem)
        Me.Controls.Add(Me.LstSale)
        Me.Controls.Add(Me.TxtData)
        Me.Controls.Add(Me.CmbSite)
        Me.Name = "FrmPlus"
        Me.ShowInTaskbar = False
        Me.Text = "Woot Plus Viewer"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbSite As System.Windows.Forms.ComboBox
    Friend WithEvents TxtData As System.Windows.Forms.TextBox
    Friend WithEvents LstSale As System.Windows.Forms.ListBox
    Friend WithEvents LstItem As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabDetails As System.Windows.Forms.Label
    Friend WithEvents LabTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
