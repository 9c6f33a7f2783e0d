<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOptions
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ChkAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.CmdAlerts = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChkLightMode = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumPopTimer = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ChkTray = New System.Windows.Forms.CheckBox()
        Me.ChkTop = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ChkAccessoriesSound = New System.Windows.Forms.CheckBox()
        Me.ChkAccessoriesPop = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ChkToolsSound = New System.Windows.Forms.CheckBox()
        Me.ChkToolsPop = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ChkSelloutSound = New System.Windows.Forms.CheckBox()
        Me.ChkSelloutPop = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ChkWineSound = New System.Windows.Forms.CheckBox()
        Me.ChkWinePop = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ChkShirtSound = New System.Windows.Forms.CheckBox()
        Me.ChkShirtPop = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ChkKidsSound = New System.Windows.Forms.CheckBox()
        Me.ChkKidsPop = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ChkSportSound = New System.Windows.Forms.CheckBox()
        Me.ChkSportPop = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ChkHomeSound = New System.Windows.Forms.CheckBox()
        Me.ChkHomePop = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ChkTechSound = New System.Windows.Forms.CheckBox()
        Me.ChkTechPop = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ChkBOCSound = New System.Windows.Forms.CheckBox()
        Me.ChkBOCPop = New System.Windows.Forms.CheckBox()
        Me.ChkWootSound = New System.Windows.Forms.CheckBox()
        Me.ChkWootPop = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CmdTestBOC = New System.Windows.Forms.Button()
        Me.CmdTestNew = New System.Windows.Forms.Button()
        Me.CmdBrowseBOC = New System.Windows.Forms.Button()
        Me.CmdDefaultBOC = New System.Windows.Forms.Button()
        Me.TxtBOCSound = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmdBrowseNew = New System.Windows.Forms.Button()
        Me.CmdNewDefault = New System.Windows.Forms.Button()
        Me.TxtNewItemSound = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CmdApplyNotifications = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ChkComputersSound = New System.Windows.Forms.CheckBox()
        Me.ChkComputersPop = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumPopTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(496, 532)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.CmdAlerts)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(488, 464)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ChkAutoUpdate)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(477, 49)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Updates"
        '
        'ChkAutoUpdate
        '
        Me.ChkAutoUpdate.AutoSize = True
        Me.ChkAutoUpdate.Checked = True
        Me.ChkAutoUpdate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAutoUpdate.Location = New System.Drawing.Point(14, 23)
        Me.ChkAutoUpdate.Name = "ChkAutoUpdate"
        Me.ChkAutoUpdate.Size = New System.Drawing.Size(86, 17)
        Me.ChkAutoUpdate.TabIndex = 3
        Me.ChkAutoUpdate.Text = "Auto Update"
        Me.ChkAutoUpdate.UseVisualStyleBackColor = True
        '
        'CmdAlerts
        '
        Me.CmdAlerts.Location = New System.Drawing.Point(12, 258)
        Me.CmdAlerts.Name = "CmdAlerts"
        Me.CmdAlerts.Size = New System.Drawing.Size(208, 23)
        Me.CmdAlerts.TabIndex = 3
        Me.CmdAlerts.Text = "Manage Email Notifications"
        Me.CmdAlerts.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.ChkLightMode)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 148)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(477, 49)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Performance"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(149, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Whats This?"
        '
        'ChkLightMode
        '
        Me.ChkLightMode.AutoSize = True
        Me.ChkLightMode.Checked = True
        Me.ChkLightMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLightMode.Location = New System.Drawing.Point(14, 23)
        Me.ChkLightMode.Name = "ChkLightMode"
        Me.ChkLightMode.Size = New System.Drawing.Size(115, 17)
        Me.ChkLightMode.TabIndex = 3
        Me.ChkLightMode.Text = "Enable Light Mode"
        Me.ChkLightMode.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.Label1)
        Me.GroupBox10.Controls.Add(Me.NumPopTimer)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 84)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(477, 57)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Popup Settings"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(194, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Whats This?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(75, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "New item popup timer"
        '
        'NumPopTimer
        '
        Me.NumPopTimer.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumPopTimer.Location = New System.Drawing.Point(16, 24)
        Me.NumPopTimer.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumPopTimer.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumPopTimer.Name = "NumPopTimer"
        Me.NumPopTimer.Size = New System.Drawing.Size(51, 20)
        Me.NumPopTimer.TabIndex = 0
        Me.NumPopTimer.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkTray)
        Me.GroupBox1.Controls.Add(Me.ChkTop)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(477, 66)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Preferences"
        '
        'ChkTray
        '
        Me.ChkTray.AutoSize = True
        Me.ChkTray.Checked = True
        Me.ChkTray.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTray.Location = New System.Drawing.Point(6, 42)
        Me.ChkTray.Name = "ChkTray"
        Me.ChkTray.Size = New System.Drawing.Size(102, 17)
        Me.ChkTray.TabIndex = 2
        Me.ChkTray.Text = "Minimize to Tray"
        Me.ChkTray.UseVisualStyleBackColor = True
        '
        'ChkTop
        '
        Me.ChkTop.AutoSize = True
        Me.ChkTop.Location = New System.Drawing.Point(6, 19)
        Me.ChkTop.Name = "ChkTop"
        Me.ChkTop.Size = New System.Drawing.Size(98, 17)
        Me.ChkTop.TabIndex = 1
        Me.ChkTop.Text = "Always On Top"
        Me.ChkTop.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(488, 506)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Notifications"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ChkAccessoriesSound)
        Me.GroupBox13.Controls.Add(Me.ChkAccessoriesPop)
        Me.GroupBox13.Location = New System.Drawing.Point(9, 55)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Accessories"
        '
        'ChkAccessoriesSound
        '
        Me.ChkAccessoriesSound.AutoSize = True
        Me.ChkAccessoriesSound.Checked = True
        Me.ChkAccessoriesSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAccessoriesSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkAccessoriesSound.Name = "ChkAccessoriesSound"
        Me.ChkAccessoriesSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkAccessoriesSound.TabIndex = 1
        Me.ChkAccessoriesSound.Text = "New Item Sound"
        Me.ChkAccessoriesSound.UseVisualStyleBackColor = True
        '
        'ChkAccessoriesPop
        '
        Me.ChkAccessoriesPop.AutoSize = True
        Me.ChkAccessoriesPop.Checked = True
        Me.ChkAccessoriesPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAccessoriesPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkAccessoriesPop.Name = "ChkAccessoriesPop"
        Me.ChkAccessoriesPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkAccessoriesPop.TabIndex = 0
        Me.ChkAccessoriesPop.Text = "New Item Popup"
        Me.ChkAccessoriesPop.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ChkToolsSound)
        Me.GroupBox15.Controls.Add(Me.ChkToolsPop)
        Me.GroupBox15.Location = New System.Drawing.Point(9, 189)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox15.TabIndex = 8
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Tools"
        '
        'ChkToolsSound
        '
        Me.ChkToolsSound.AutoSize = True
        Me.ChkToolsSound.Checked = True
        Me.ChkToolsSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkToolsSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkToolsSound.Name = "ChkToolsSound"
        Me.ChkToolsSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkToolsSound.TabIndex = 1
        Me.ChkToolsSound.Text = "New Item Sound"
        Me.ChkToolsSound.UseVisualStyleBackColor = True
        '
        'ChkToolsPop
        '
        Me.ChkToolsPop.AutoSize = True
        Me.ChkToolsPop.Checked = True
        Me.ChkToolsPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkToolsPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkToolsPop.Name = "ChkToolsPop"
        Me.ChkToolsPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkToolsPop.TabIndex = 0
        Me.ChkToolsPop.Text = "New Item Popup"
        Me.ChkToolsPop.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ChkSelloutSound)
        Me.GroupBox9.Controls.Add(Me.ChkSelloutPop)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 460)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Sellout"
        '
        'ChkSelloutSound
        '
        Me.ChkSelloutSound.AutoSize = True
        Me.ChkSelloutSound.Checked = True
        Me.ChkSelloutSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSelloutSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkSelloutSound.Name = "ChkSelloutSound"
        Me.ChkSelloutSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkSelloutSound.TabIndex = 1
        Me.ChkSelloutSound.Text = "New Item Sound"
        Me.ChkSelloutSound.UseVisualStyleBackColor = True
        '
        'ChkSelloutPop
        '
        Me.ChkSelloutPop.AutoSize = True
        Me.ChkSelloutPop.Checked = True
        Me.ChkSelloutPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSelloutPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkSelloutPop.Name = "ChkSelloutPop"
        Me.ChkSelloutPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkSelloutPop.TabIndex = 0
        Me.ChkSelloutPop.Text = "New Item Popup"
        Me.ChkSelloutPop.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ChkWineSound)
        Me.GroupBox8.Controls.Add(Me.ChkWinePop)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 414)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Wine"
        '
        'ChkWineSound
        '
        Me.ChkWineSound.AutoSize = True
        Me.ChkWineSound.Checked = True
        Me.ChkWineSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkWineSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkWineSound.Name = "ChkWineSound"
        Me.ChkWineSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkWineSound.TabIndex = 1
        Me.ChkWineSound.Text = "New Item Sound"
        Me.ChkWineSound.UseVisualStyleBackColor = True
        '
        'ChkWinePop
        '
        Me.ChkWinePop.AutoSize = True
        Me.ChkWinePop.Checked = True
        Me.ChkWinePop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkWinePop.Location = New System.Drawing.Point(14, 17)
        Me.ChkWinePop.Name = "ChkWinePop"
        Me.ChkWinePop.Size = New System.Drawing.Size(105, 17)
        Me.ChkWinePop.TabIndex = 0
        Me.ChkWinePop.Text = "New Item Popup"
        Me.ChkWinePop.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ChkShirtSound)
        Me.GroupBox7.Controls.Add(Me.ChkShirtPop)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 369)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Shirt"
        '
        'ChkShirtSound
        '
        Me.ChkShirtSound.AutoSize = True
        Me.ChkShirtSound.Checked = True
        Me.ChkShirtSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkShirtSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkShirtSound.Name = "ChkShirtSound"
        Me.ChkShirtSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkShirtSound.TabIndex = 1
        Me.ChkShirtSound.Text = "New Item Sound"
        Me.ChkShirtSound.UseVisualStyleBackColor = True
        '
        'ChkShirtPop
        '
        Me.ChkShirtPop.AutoSize = True
        Me.ChkShirtPop.Checked = True
        Me.ChkShirtPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkShirtPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkShirtPop.Name = "ChkShirtPop"
        Me.ChkShirtPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkShirtPop.TabIndex = 0
        Me.ChkShirtPop.Text = "New Item Popup"
        Me.ChkShirtPop.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ChkKidsSound)
        Me.GroupBox6.Controls.Add(Me.ChkKidsPop)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 324)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Kids"
        '
        'ChkKidsSound
        '
        Me.ChkKidsSound.AutoSize = True
        Me.ChkKidsSound.Checked = True
        Me.ChkKidsSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkKidsSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkKidsSound.Name = "ChkKidsSound"
        Me.ChkKidsSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkKidsSound.TabIndex = 1
        Me.ChkKidsSound.Text = "New Item Sound"
        Me.ChkKidsSound.UseVisualStyleBackColor = True
        '
        'ChkKidsPop
        '
        Me.ChkKidsPop.AutoSize = True
        Me.ChkKidsPop.Checked = True
        Me.ChkKidsPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkKidsPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkKidsPop.Name = "ChkKidsPop"
        Me.ChkKidsPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkKidsPop.TabIndex = 0
        Me.ChkKidsPop.Text = "New Item Popup"
        Me.ChkKidsPop.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ChkSportSound)
        Me.GroupBox5.Controls.Add(Me.ChkSportPop)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 279)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sport"
        '
        'ChkSportSound
        '
        Me.ChkSportSound.AutoSize = True
        Me.ChkSportSound.Checked = True
        Me.ChkSportSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSportSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkSportSound.Name = "ChkSportSound"
        Me.ChkSportSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkSportSound.TabIndex = 1
        Me.ChkSportSound.Text = "New Item Sound"
        Me.ChkSportSound.UseVisualStyleBackColor = True
        '
        'ChkSportPop
        '
        Me.ChkSportPop.AutoSize = True
        Me.ChkSportPop.Checked = True
        Me.ChkSportPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSportPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkSportPop.Name = "ChkSportPop"
        Me.ChkSportPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkSportPop.TabIndex = 0
        Me.ChkSportPop.Text = "New Item Popup"
        Me.ChkSportPop.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ChkHomeSound)
        Me.GroupBox4.Controls.Add(Me.ChkHomePop)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 234)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Home"
        '
        'ChkHomeSound
        '
        Me.ChkHomeSound.AutoSize = True
        Me.ChkHomeSound.Checked = True
        Me.ChkHomeSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkHomeSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkHomeSound.Name = "ChkHomeSound"
        Me.ChkHomeSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkHomeSound.TabIndex = 1
        Me.ChkHomeSound.Text = "New Item Sound"
        Me.ChkHomeSound.UseVisualStyleBackColor = True
        '
        'ChkHomePop
        '
        Me.ChkHomePop.AutoSize = True
        Me.ChkHomePop.Checked = True
        Me.ChkHomePop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkHomePop.Location = New System.Drawing.Point(14, 17)
        Me.ChkHomePop.Name = "ChkHomePop"
        Me.ChkHomePop.Size = New System.Drawing.Size(105, 17)
        Me.ChkHomePop.TabIndex = 0
        Me.ChkHomePop.Text = "New Item Popup"
        Me.ChkHomePop.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ChkTechSound)
        Me.GroupBox3.Controls.Add(Me.ChkTechPop)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 97)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Electronics"
        '
        'ChkTechSound
        '
        Me.ChkTechSound.AutoSize = True
        Me.ChkTechSound.Checked = True
        Me.ChkTechSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTechSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkTechSound.Name = "ChkTechSound"
        Me.ChkTechSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkTechSound.TabIndex = 1
        Me.ChkTechSound.Text = "New Item Sound"
        Me.ChkTechSound.UseVisualStyleBackColor = True
        '
        'ChkTechPop
        '
        Me.ChkTechPop.AutoSize = True
        Me.ChkTechPop.Checked = True
        Me.ChkTechPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTechPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkTechPop.Name = "ChkTechPop"
        Me.ChkTechPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkTechPop.TabIndex = 0
        Me.ChkTechPop.Text = "New Item Popup"
        Me.ChkTechPop.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ChkBOCSound)
        Me.GroupBox2.Controls.Add(Me.ChkBOCPop)
        Me.GroupBox2.Controls.Add(Me.ChkWootSound)
        Me.GroupBox2.Controls.Add(Me.ChkWootPop)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Woot"
        '
        'ChkBOCSound
        '
        Me.ChkBOCSound.AutoSize = True
        Me.ChkBOCSound.Checked = True
        Me.ChkBOCSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBOCSound.Location = New System.Drawing.Point(374, 17)
        Me.ChkBOCSound.Name = "ChkBOCSound"
        Me.ChkBOCSound.Size = New System.Drawing.Size(82, 17)
        Me.ChkBOCSound.TabIndex = 3
        Me.ChkBOCSound.Text = "BOC Sound"
        Me.ChkBOCSound.UseVisualStyleBackColor = True
        '
        'ChkBOCPop
        '
        Me.ChkBOCPop.AutoSize = True
        Me.ChkBOCPop.Checked = True
        Me.ChkBOCPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBOCPop.Location = New System.Drawing.Point(264, 17)
        Me.ChkBOCPop.Name = "ChkBOCPop"
        Me.ChkBOCPop.Size = New System.Drawing.Size(91, 17)
        Me.ChkBOCPop.TabIndex = 2
        Me.ChkBOCPop.Text = "BOC Autopop"
        Me.ChkBOCPop.UseVisualStyleBackColor = True
        '
        'ChkWootSound
        '
        Me.ChkWootSound.AutoSize = True
        Me.ChkWootSound.Checked = True
        Me.ChkWootSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkWootSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkWootSound.Name = "ChkWootSound"
        Me.ChkWootSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkWootSound.TabIndex = 1
        Me.ChkWootSound.Text = "New Item Sound"
        Me.ChkWootSound.UseVisualStyleBackColor = True
        '
        'ChkWootPop
        '
        Me.ChkWootPop.AutoSize = True
        Me.ChkWootPop.Checked = True
        Me.ChkWootPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkWootPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkWootPop.Name = "ChkWootPop"
        Me.ChkWootPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkWootPop.TabIndex = 0
        Me.ChkWootPop.Text = "New Item Popup"
        Me.ChkWootPop.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CmdTestBOC)
        Me.TabPage3.Controls.Add(Me.CmdTestNew)
        Me.TabPage3.Controls.Add(Me.CmdBrowseBOC)
        Me.TabPage3.Controls.Add(Me.CmdDefaultBOC)
        Me.TabPage3.Controls.Add(Me.TxtBOCSound)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.CmdBrowseNew)
        Me.TabPage3.Controls.Add(Me.CmdNewDefault)
        Me.TabPage3.Controls.Add(Me.TxtNewItemSound)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(488, 464)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Audio"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CmdTestBOC
        '
        Me.CmdTestBOC.Location = New System.Drawing.Point(402, 83)
        Me.CmdTestBOC.Name = "CmdTestBOC"
        Me.CmdTestBOC.Size = New System.Drawing.Size(62, 20)
        Me.CmdTestBOC.TabIndex = 9
        Me.CmdTestBOC.Text = "Test"
        Me.CmdTestBOC.UseVisualStyleBackColor = True
        '
        'CmdTestNew
        '
        Me.CmdTestNew.Location = New System.Drawing.Point(402, 28)
        Me.CmdTestNew.Name = "CmdTestNew"
        Me.CmdTestNew.Size = New System.Drawing.Size(62, 20)
        Me.CmdTestNew.TabIndex = 8
        Me.CmdTestNew.Text = "Test"
        Me.CmdTestNew.UseVisualStyleBackColor = True
        '
        'CmdBrowseBOC
        '
        Me.CmdBrowseBOC.Location = New System.Drawing.Point(334, 82)
        Me.CmdBrowseBOC.Name = "CmdBrowseBOC"
        Me.CmdBrowseBOC.Size = New System.Drawing.Size(62, 20)
        Me.CmdBrowseBOC.TabIndex = 7
        Me.CmdBrowseBOC.Text = "Browse"
        Me.CmdBrowseBOC.UseVisualStyleBackColor = True
        '
        'CmdDefaultBOC
        '
        Me.CmdDefaultBOC.Location = New System.Drawing.Point(265, 82)
        Me.CmdDefaultBOC.Name = "CmdDefaultBOC"
        Me.CmdDefaultBOC.Size = New System.Drawing.Size(62, 20)
        Me.CmdDefaultBOC.TabIndex = 6
        Me.CmdDefaultBOC.Text = "Default"
        Me.CmdDefaultBOC.UseVisualStyleBackColor = True
        '
        'TxtBOCSound
        '
        Me.TxtBOCSound.Location = New System.Drawing.Point(15, 83)
        Me.TxtBOCSound.Name = "TxtBOCSound"
        Me.TxtBOCSound.ReadOnly = True
        Me.TxtBOCSound.Size = New System.Drawing.Size(243, 20)
        Me.TxtBOCSound.TabIndex = 5
        Me.TxtBOCSound.Text = "Default"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "BOC Sound"
        '
        'CmdBrowseNew
        '
        Me.CmdBrowseNew.Location = New System.Drawing.Point(334, 28)
        Me.CmdBrowseNew.Name = "CmdBrowseNew"
        Me.CmdBrowseNew.Size = New System.Drawing.Size(62, 20)
        Me.CmdBrowseNew.TabIndex = 3
        Me.CmdBrowseNew.Text = "Browse"
        Me.CmdBrowseNew.UseVisualStyleBackColor = True
        '
        'CmdNewDefault
        '
        Me.CmdNewDefault.Location = New System.Drawing.Point(265, 28)
        Me.CmdNewDefault.Name = "CmdNewDefault"
        Me.CmdNewDefault.Size = New System.Drawing.Size(62, 20)
        Me.CmdNewDefault.TabIndex = 2
        Me.CmdNewDefault.Text = "Default"
        Me.CmdNewDefault.UseVisualStyleBackColor = True
        '
        'TxtNewItemSound
        '
        Me.TxtNewItemSound.Location = New System.Drawing.Point(15, 29)
        Me.TxtNewItemSound.Name = "TxtNewItemSound"
        Me.TxtNewItemSound.ReadOnly = True
        Me.TxtNewItemSound.Size = New System.Drawing.Size(243, 20)
        Me.TxtNewItemSound.TabIndex = 1
        Me.TxtNewItemSound.Text = "Default"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "New Item Sound"
        '
        'CmdApplyNotifications
        '
        Me.CmdApplyNotifications.Location = New System.Drawing.Point(193, 538)
        Me.CmdApplyNotifications.Name = "CmdApplyNotifications"
        Me.CmdApplyNotifications.Size = New System.Drawing.Size(97, 21)
        Me.CmdApplyNotifications.TabIndex = 9
        Me.CmdApplyNotifications.Text = "Apply"
        Me.CmdApplyNotifications.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(296, 538)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 21)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Save As Default"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(399, 538)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 21)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ChkComputersSound)
        Me.GroupBox14.Controls.Add(Me.ChkComputersPop)
        Me.GroupBox14.Location = New System.Drawing.Point(9, 142)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(463, 39)
        Me.GroupBox14.TabIndex = 2
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Computers"
        '
        'ChkComputersSound
        '
        Me.ChkComputersSound.AutoSize = True
        Me.ChkComputersSound.Checked = True
        Me.ChkComputersSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkComputersSound.Location = New System.Drawing.Point(139, 17)
        Me.ChkComputersSound.Name = "ChkComputersSound"
        Me.ChkComputersSound.Size = New System.Drawing.Size(105, 17)
        Me.ChkComputersSound.TabIndex = 1
        Me.ChkComputersSound.Text = "New Item Sound"
        Me.ChkComputersSound.UseVisualStyleBackColor = True
        '
        'ChkComputersPop
        '
        Me.ChkComputersPop.AutoSize = True
        Me.ChkComputersPop.Checked = True
        Me.ChkComputersPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkComputersPop.Location = New System.Drawing.Point(14, 17)
        Me.ChkComputersPop.Name = "ChkComputersPop"
        Me.ChkComputersPop.Size = New System.Drawing.Size(105, 17)
        Me.ChkComputersPop.TabIndex = 0
        Me.ChkComputersPop.Text = "New Item Popup"
        Me.ChkComputersPop.UseVisualStyleBackColor = True
        '
        'FrmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 571)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CmdApplyNotifications)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOptions"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Woot Stalker Options"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumPopTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkTray As System.Windows.Forms.CheckBox
    Friend WithEvents ChkTop As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkSelloutSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSelloutPop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkWineSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkWinePop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkShirtSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkShirtPop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkKidsSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkKidsPop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkSportSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSportPop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkHomeSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkHomePop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkTechSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkTechPop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkBOCSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBOCPop As System.Windows.Forms.CheckBox
    Friend WithEvents ChkWootSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkWootPop As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumPopTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChkLightMode As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmdApplyNotifications As System.Windows.Forms.Button
    Friend WithEvents CmdBrowseBOC As System.Windows.Forms.Button
    Friend WithEvents CmdDefaultBOC As System.Windows.Forms.Button
    Friend WithEvents TxtBOCSound As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmdBrowseNew As System.Windows.Forms.Button
    Friend WithEvents CmdNewDefault As System.Windows.Forms.Button
    Friend WithEvents TxtNewItemSound As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CmdTestBOC As System.Windows.Forms.Button
    Friend WithEvents CmdTestNew As System.Windows.Forms.Button
    Friend WithEvents CmdAlerts As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkToolsSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkToolsPop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkAccessoriesSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkAccessoriesPop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkComputersSound As System.Windows.Forms.CheckBox
    Friend WithEvents ChkComputersPop As System.Windows.Forms.CheckBox
End Class
