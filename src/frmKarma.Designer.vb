<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKarma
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
        Me.components = New System.ComponentModel.Container
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnProfile = New System.Windows.Forms.Button
        Me.picBlack = New System.Windows.Forms.PictureBox
        Me.picWhite = New System.Windows.Forms.PictureBox
        Me.picRainbow = New System.Windows.Forms.PictureBox
        Me.numPTank = New System.Windows.Forms.NumericUpDown
        Me.lblPowerTank = New System.Windows.Forms.Label
        Me.numLevel = New System.Windows.Forms.NumericUpDown
        Me.numPosts = New System.Windows.Forms.NumericUpDown
        Me.lblLevel = New System.Windows.Forms.Label
        Me.lblPosts = New System.Windows.Forms.Label
        Me.lblToday = New System.Windows.Forms.Label
        Me.dateToday = New System.Windows.Forms.DateTimePicker
        Me.lblExpungePower = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabAuras = New System.Windows.Forms.TabPage
        Me.picRed = New System.Windows.Forms.PictureBox
        Me.picOrange = New System.Windows.Forms.PictureBox
        Me.picYellow = New System.Windows.Forms.PictureBox
        Me.picGreen = New System.Windows.Forms.PictureBox
        Me.picIndigo = New System.Windows.Forms.PictureBox
        Me.picBlue = New System.Windows.Forms.PictureBox
        Me.picViolet = New System.Windows.Forms.PictureBox
        Me.chkRainbow = New System.Windows.Forms.CheckBox
        Me.chkRed = New System.Windows.Forms.CheckBox
        Me.chkOrange = New System.Windows.Forms.CheckBox
        Me.chkYellow = New System.Windows.Forms.CheckBox
        Me.chkWhite = New System.Windows.Forms.CheckBox
        Me.chkGreen = New System.Windows.Forms.CheckBox
        Me.chkBlack = New System.Windows.Forms.CheckBox
        Me.chkIndigo = New System.Windows.Forms.CheckBox
        Me.chkBlue = New System.Windows.Forms.CheckBox
        Me.chkViolet = New System.Windows.Forms.CheckBox
        Me.tabStars = New System.Windows.Forms.TabPage
        Me.picSilver = New System.Windows.Forms.PictureBox
        Me.picBronze = New System.Windows.Forms.PictureBox
        Me.chkSilver = New System.Windows.Forms.CheckBox
        Me.chkBronze = New System.Windows.Forms.CheckBox
        Me.chkTriStar = New System.Windows.Forms.CheckBox
        Me.picTriStar = New System.Windows.Forms.PictureBox
        Me.chkQuint = New System.Windows.Forms.CheckBox
        Me.picQuintStar = New System.Windows.Forms.PictureBox
        Me.picGold = New System.Windows.Forms.PictureBox
        Me.chkGold = New System.Windows.Forms.CheckBox
        Me.chkCatgirl = New System.Windows.Forms.CheckBox
        Me.picCatgirl = New System.Windows.Forms.PictureBox
        Me.picSeptua = New System.Windows.Forms.PictureBox
        Me.chkSeptua = New System.Windows.Forms.CheckBox
        Me.tabAwards = New System.Windows.Forms.TabPage
        Me.chkPurpleCrystal = New System.Windows.Forms.CheckBox
        Me.chkBlueCrystal = New System.Windows.Forms.CheckBox
        Me.chkYellowCrystal = New System.Windows.Forms.CheckBox
        Me.picPurpleCrystal = New System.Windows.Forms.PictureBox
        Me.picBlueCrystal = New System.Windows.Forms.PictureBox
        Me.picYellowCrystal = New System.Windows.Forms.PictureBox
        Me.chkGoldenAt = New System.Windows.Forms.CheckBox
        Me.picGoldenAt = New System.Windows.Forms.PictureBox
        Me.picCookie = New System.Windows.Forms.PictureBox
        Me.picTwin = New System.Windows.Forms.PictureBox
        Me.picDull = New System.Windows.Forms.PictureBox
        Me.chkCookie = New System.Windows.Forms.CheckBox
        Me.chkTwin = New System.Windows.Forms.CheckBox
        Me.chkDull = New System.Windows.Forms.CheckBox
        Me.lblDays = New System.Windows.Forms.Label
        Me.txtDays = New System.Windows.Forms.TextBox
        Me.txtExpungePower = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.grpPower = New System.Windows.Forms.GroupBox
        Me.txtKt = New System.Windows.Forms.TextBox
        Me.lblKt = New System.Windows.Forms.Label
        Me.txtMultiplier = New System.Windows.Forms.TextBox
        Me.lblMultiplier = New System.Windows.Forms.Label
        Me.txtPNRatio = New System.Windows.Forms.TextBox
        Me.txtPower = New System.Windows.Forms.TextBox
        Me.lblPNRatio = New System.Windows.Forms.Label
        Me.lblPowerTotal = New System.Windows.Forms.Label
        Me.grpKarma = New System.Windows.Forms.GroupBox
        Me.numPos = New System.Windows.Forms.NumericUpDown
        Me.numNeg = New System.Windows.Forms.NumericUpDown
        Me.picKarmaUp = New System.Windows.Forms.PictureBox
        Me.picKarmaDown = New System.Windows.Forms.PictureBox
        Me.picKarmaBar = New System.Windows.Forms.PictureBox
        Me.lblKtName = New System.Windows.Forms.Label
        Me.lblNegative = New System.Windows.Forms.Label
        Me.lblPositive = New System.Windows.Forms.Label
        Me.grpProfile = New System.Windows.Forms.GroupBox
        CType(Me.picBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRainbow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabAuras.SuspendLayout()
        CType(Me.picRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOrange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIndigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picViolet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStars.SuspendLayout()
        CType(Me.picSilver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBronze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTriStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuintStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCatgirl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSeptua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAwards.SuspendLayout()
        CType(Me.picPurpleCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlueCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYellowCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGoldenAt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCookie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDull, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPower.SuspendLayout()
        Me.grpKarma.SuspendLayout()
        CType(Me.numPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKarmaUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKarmaDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKarmaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProfile.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnProfile
        '
        Me.btnProfile.Location = New System.Drawing.Point(216, 377)
        Me.btnProfile.Name = "btnProfile"
        Me.btnProfile.Size = New System.Drawing.Size(75, 23)
        Me.btnProfile.TabIndex = 20
        Me.btnProfile.Text = "My Profile"
        Me.ToolTips.SetToolTip(Me.btnProfile, "Open up My Profile to select Registered Date")
        Me.btnProfile.UseVisualStyleBackColor = True
        '
        'picBlack
        '
        Me.picBlack.Image = My.Resources.Resources.element_Black
        Me.picBlack.Location = New System.Drawing.Point(195, 50)
        Me.picBlack.Name = "picBlack"
        Me.picBlack.Size = New System.Drawing.Size(25, 31)
        Me.picBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBlack.TabIndex = 31
        Me.picBlack.TabStop = False
        Me.ToolTips.SetToolTip(Me.picBlack, "Black Aura")
        '
        'picWhite
        '
        Me.picWhite.Image = My.Resources.Resources.element_White
        Me.picWhite.Location = New System.Drawing.Point(291, 50)
        Me.picWhite.Name = "picWhite"
        Me.picWhite.Size = New System.Drawing.Size(25, 31)
        Me.picWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picWhite.TabIndex = 33
        Me.picWhite.TabStop = False
        Me.ToolTips.SetToolTip(Me.picWhite, "White Aura")
        '
        'picRainbow
        '
        Me.picRainbow.Image = My.Resources.Resources.element_Rainbow
        Me.picRainbow.Location = New System.Drawing.Point(383, 50)
        Me.picRainbow.Name = "picRainbow"
        Me.picRainbow.Size = New System.Drawing.Size(25, 31)
        Me.picRainbow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picRainbow.TabIndex = 34
        Me.picRainbow.TabStop = False
        Me.ToolTips.SetToolTip(Me.picRainbow, "Rainbow Aura")
        '
        'numPTank
        '
        Me.numPTank.Location = New System.Drawing.Point(209, 34)
        Me.numPTank.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numPTank.Name = "numPTank"
        Me.numPTank.Size = New System.Drawing.Size(60, 20)
        Me.numPTank.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numPTank, "Training Level of Power Tank")
        '
        'lblPowerTank
        '
        Me.lblPowerTank.AutoSize = True
        Me.lblPowerTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerTank.Location = New System.Drawing.Point(206, 16)
        Me.lblPowerTank.Name = "lblPowerTank"
        Me.lblPowerTank.Size = New System.Drawing.Size(75, 13)
        Me.lblPowerTank.TabIndex = 4
        Me.lblPowerTank.Text = "Power Tank"
        Me.ToolTips.SetToolTip(Me.lblPowerTank, "Training Level of Power Tank")
        '
        'numLevel
        '
        Me.numLevel.Location = New System.Drawing.Point(420, 34)
        Me.numLevel.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLevel.Name = "numLevel"
        Me.numLevel.Size = New System.Drawing.Size(60, 20)
        Me.numLevel.TabIndex = 9
        Me.ToolTips.SetToolTip(Me.numLevel, "Your Henjutsu Level")
        '
        'numPosts
        '
        Me.numPosts.Location = New System.Drawing.Point(307, 34)
        Me.numPosts.Maximum = New Decimal(New Integer() {9000000, 0, 0, 0})
        Me.numPosts.Name = "numPosts"
        Me.numPosts.Size = New System.Drawing.Size(75, 20)
        Me.numPosts.TabIndex = 7
        Me.ToolTips.SetToolTip(Me.numPosts, "Your current Post Count.")
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.Location = New System.Drawing.Point(418, 16)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(57, 13)
        Me.lblLevel.TabIndex = 8
        Me.lblLevel.Text = "Henjutsu"
        Me.ToolTips.SetToolTip(Me.lblLevel, "Your Henjutsu Level")
        '
        'lblPosts
        '
        Me.lblPosts.AutoSize = True
        Me.lblPosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosts.Location = New System.Drawing.Point(304, 16)
        Me.lblPosts.Name = "lblPosts"
        Me.lblPosts.Size = New System.Drawing.Size(38, 13)
        Me.lblPosts.TabIndex = 6
        Me.lblPosts.Text = "Posts"
        Me.ToolTips.SetToolTip(Me.lblPosts, "Your current Post Count.")
        '
        'lblToday
        '
        Me.lblToday.AutoSize = True
        Me.lblToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToday.Location = New System.Drawing.Point(6, 16)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(42, 13)
        Me.lblToday.TabIndex = 2
        Me.lblToday.Text = "Today"
        Me.ToolTips.SetToolTip(Me.lblToday, "Put in either Today's date or a future date.")
        '
        'dateToday
        '
        Me.dateToday.CustomFormat = "MMM dd yyyy, HH:mm:ss"
        Me.dateToday.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateToday.Location = New System.Drawing.Point(9, 34)
        Me.dateToday.MaxDate = New Date(2500, 12, 31, 0, 0, 0, 0)
        Me.dateToday.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.dateToday.Name = "dateToday"
        Me.dateToday.Size = New System.Drawing.Size(162, 20)
        Me.dateToday.TabIndex = 3
        Me.ToolTips.SetToolTip(Me.dateToday, "Put in either Today's date or a future date.")
        '
        'lblExpungePower
        '
        Me.lblExpungePower.AutoSize = True
        Me.lblExpungePower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpungePower.Location = New System.Drawing.Point(14, 350)
        Me.lblExpungePower.Name = "lblExpungePower"
        Me.lblExpungePower.Size = New System.Drawing.Size(88, 13)
        Me.lblExpungePower.TabIndex = 16
        Me.lblExpungePower.Text = "Base Expunge"
        Me.ToolTips.SetToolTip(Me.lblExpungePower, "Base Expunge Power before any 'modlet' power is applied.")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabAuras)
        Me.TabControl1.Controls.Add(Me.tabStars)
        Me.TabControl1.Controls.Add(Me.tabAwards)
        Me.TabControl1.Location = New System.Drawing.Point(14, 195)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(495, 146)
        Me.TabControl1.TabIndex = 21
        '
        'tabAuras
        '
        Me.tabAuras.Controls.Add(Me.picRed)
        Me.tabAuras.Controls.Add(Me.picOrange)
        Me.tabAuras.Controls.Add(Me.picYellow)
        Me.tabAuras.Controls.Add(Me.picGreen)
        Me.tabAuras.Controls.Add(Me.picIndigo)
        Me.tabAuras.Controls.Add(Me.picBlue)
        Me.tabAuras.Controls.Add(Me.picViolet)
        Me.tabAuras.Controls.Add(Me.picBlack)
        Me.tabAuras.Controls.Add(Me.picWhite)
        Me.tabAuras.Controls.Add(Me.picRainbow)
        Me.tabAuras.Controls.Add(Me.chkRainbow)
        Me.tabAuras.Controls.Add(Me.chkRed)
        Me.tabAuras.Controls.Add(Me.chkOrange)
        Me.tabAuras.Controls.Add(Me.chkYellow)
        Me.tabAuras.Controls.Add(Me.chkWhite)
        Me.tabAuras.Controls.Add(Me.chkGreen)
        Me.tabAuras.Controls.Add(Me.chkBlack)
        Me.tabAuras.Controls.Add(Me.chkIndigo)
        Me.tabAuras.Controls.Add(Me.chkBlue)
        Me.tabAuras.Controls.Add(Me.chkViolet)
        Me.tabAuras.Location = New System.Drawing.Point(4, 22)
        Me.tabAuras.Name = "tabAuras"
        Me.tabAuras.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAuras.Size = New System.Drawing.Size(487, 120)
        Me.tabAuras.TabIndex = 0
        Me.tabAuras.Text = "Auras"
        Me.tabAuras.UseVisualStyleBackColor = True
        '
        'picRed
        '
        Me.picRed.Image = My.Resources.Resources.element_Red
        Me.picRed.Location = New System.Drawing.Point(5, 7)
        Me.picRed.Name = "picRed"
        Me.picRed.Size = New System.Drawing.Size(25, 31)
        Me.picRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picRed.TabIndex = 15
        Me.picRed.TabStop = False
        '
        'picOrange
        '
        Me.picOrange.Image = My.Resources.Resources.element_Orange
        Me.picOrange.Location = New System.Drawing.Point(97, 7)
        Me.picOrange.Name = "picOrange"
        Me.picOrange.Size = New System.Drawing.Size(25, 31)
        Me.picOrange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picOrange.TabIndex = 17
        Me.picOrange.TabStop = False
        '
        'picYellow
        '
        Me.picYellow.Image = My.Resources.Resources.element_Yellow
        Me.picYellow.Location = New System.Drawing.Point(195, 7)
        Me.picYellow.Name = "picYellow"
        Me.picYellow.Size = New System.Drawing.Size(25, 31)
        Me.picYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picYellow.TabIndex = 20
        Me.picYellow.TabStop = False
        '
        'picGreen
        '
        Me.picGreen.Image = My.Resources.Resources.element_Green
        Me.picGreen.Location = New System.Drawing.Point(291, 7)
        Me.picGreen.Name = "picGreen"
        Me.picGreen.Size = New System.Drawing.Size(25, 31)
        Me.picGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGreen.TabIndex = 22
        Me.picGreen.TabStop = False
        '
        'picIndigo
        '
        Me.picIndigo.Image = My.Resources.Resources.element_Indigo
        Me.picIndigo.Location = New System.Drawing.Point(5, 50)
        Me.picIndigo.Name = "picIndigo"
        Me.picIndigo.Size = New System.Drawing.Size(25, 31)
        Me.picIndigo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIndigo.TabIndex = 24
        Me.picIndigo.TabStop = False
        '
        'picBlue
        '
        Me.picBlue.Image = My.Resources.Resources.element_Blue
        Me.picBlue.Location = New System.Drawing.Point(383, 7)
        Me.picBlue.Name = "picBlue"
        Me.picBlue.Size = New System.Drawing.Size(25, 31)
        Me.picBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBlue.TabIndex = 25
        Me.picBlue.TabStop = False
        '
        'picViolet
        '
        Me.picViolet.Image = My.Resources.Resources.element_Violet
        Me.picViolet.Location = New System.Drawing.Point(97, 50)
        Me.picViolet.Name = "picViolet"
        Me.picViolet.Size = New System.Drawing.Size(25, 31)
        Me.picViolet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picViolet.TabIndex = 29
        Me.picViolet.TabStop = False
        '
        'chkRainbow
        '
        Me.chkRainbow.AutoSize = True
        Me.chkRainbow.Location = New System.Drawing.Point(412, 50)
        Me.chkRainbow.Name = "chkRainbow"
        Me.chkRainbow.Size = New System.Drawing.Size(68, 17)
        Me.chkRainbow.TabIndex = 9
        Me.chkRainbow.Text = "Rainbow"
        Me.chkRainbow.UseVisualStyleBackColor = True
        '
        'chkRed
        '
        Me.chkRed.AutoSize = True
        Me.chkRed.Location = New System.Drawing.Point(36, 7)
        Me.chkRed.Name = "chkRed"
        Me.chkRed.Size = New System.Drawing.Size(46, 17)
        Me.chkRed.TabIndex = 0
        Me.chkRed.Text = "Red"
        Me.chkRed.UseVisualStyleBackColor = True
        '
        'chkOrange
        '
        Me.chkOrange.AutoSize = True
        Me.chkOrange.Location = New System.Drawing.Point(128, 7)
        Me.chkOrange.Name = "chkOrange"
        Me.chkOrange.Size = New System.Drawing.Size(61, 17)
        Me.chkOrange.TabIndex = 1
        Me.chkOrange.Text = "Orange"
        Me.chkOrange.UseVisualStyleBackColor = True
        '
        'chkYellow
        '
        Me.chkYellow.AutoSize = True
        Me.chkYellow.Location = New System.Drawing.Point(226, 7)
        Me.chkYellow.Name = "chkYellow"
        Me.chkYellow.Size = New System.Drawing.Size(57, 17)
        Me.chkYellow.TabIndex = 2
        Me.chkYellow.Text = "Yellow"
        Me.chkYellow.UseVisualStyleBackColor = True
        '
        'chkWhite
        '
        Me.chkWhite.AutoSize = True
        Me.chkWhite.Location = New System.Drawing.Point(322, 50)
        Me.chkWhite.Name = "chkWhite"
        Me.chkWhite.Size = New System.Drawing.Size(54, 17)
        Me.chkWhite.TabIndex = 8
        Me.chkWhite.Text = "White"
        Me.chkWhite.UseVisualStyleBackColor = True
        '
        'chkGreen
        '
        Me.chkGreen.AutoSize = True
        Me.chkGreen.Location = New System.Drawing.Point(322, 7)
        Me.chkGreen.Name = "chkGreen"
        Me.chkGreen.Size = New System.Drawing.Size(55, 17)
        Me.chkGreen.TabIndex = 3
        Me.chkGreen.Text = "Green"
        Me.chkGreen.UseVisualStyleBackColor = True
        '
        'chkBlack
        '
        Me.chkBlack.AutoSize = True
        Me.chkBlack.Location = New System.Drawing.Point(226, 50)
        Me.chkBlack.Name = "chkBlack"
        Me.chkBlack.Size = New System.Drawing.Size(53, 17)
        Me.chkBlack.TabIndex = 7
        Me.chkBlack.Text = "Black"
        Me.chkBlack.UseVisualStyleBackColor = True
        '
        'chkIndigo
        '
        Me.chkIndigo.AutoSize = True
        Me.chkIndigo.Location = New System.Drawing.Point(36, 50)
        Me.chkIndigo.Name = "chkIndigo"
        Me.chkIndigo.Size = New System.Drawing.Size(55, 17)
        Me.chkIndigo.TabIndex = 5
        Me.chkIndigo.Text = "Indigo"
        Me.chkIndigo.UseVisualStyleBackColor = True
        '
        'chkBlue
        '
        Me.chkBlue.AutoSize = True
        Me.chkBlue.Location = New System.Drawing.Point(414, 7)
        Me.chkBlue.Name = "chkBlue"
        Me.chkBlue.Size = New System.Drawing.Size(47, 17)
        Me.chkBlue.TabIndex = 4
        Me.chkBlue.Text = "Blue"
        Me.chkBlue.UseVisualStyleBackColor = True
        '
        'chkViolet
        '
        Me.chkViolet.AutoSize = True
        Me.chkViolet.Location = New System.Drawing.Point(128, 50)
        Me.chkViolet.Name = "chkViolet"
        Me.chkViolet.Size = New System.Drawing.Size(52, 17)
        Me.chkViolet.TabIndex = 6
        Me.chkViolet.Text = "Violet"
        Me.chkViolet.UseVisualStyleBackColor = True
        '
        'tabStars
        '
        Me.tabStars.Controls.Add(Me.picSilver)
        Me.tabStars.Controls.Add(Me.picBronze)
        Me.tabStars.Controls.Add(Me.chkSilver)
        Me.tabStars.Controls.Add(Me.chkBronze)
        Me.tabStars.Controls.Add(Me.chkTriStar)
        Me.tabStars.Controls.Add(Me.picTriStar)
        Me.tabStars.Controls.Add(Me.chkQuint)
        Me.tabStars.Controls.Add(Me.picQuintStar)
        Me.tabStars.Controls.Add(Me.picGold)
        Me.tabStars.Controls.Add(Me.chkGold)
        Me.tabStars.Controls.Add(Me.chkCatgirl)
        Me.tabStars.Controls.Add(Me.picCatgirl)
        Me.tabStars.Controls.Add(Me.picSeptua)
        Me.tabStars.Controls.Add(Me.chkSeptua)
        Me.tabStars.Location = New System.Drawing.Point(4, 22)
        Me.tabStars.Name = "tabStars"
        Me.tabStars.Size = New System.Drawing.Size(487, 120)
        Me.tabStars.TabIndex = 2
        Me.tabStars.Text = "Stars"
        Me.tabStars.UseVisualStyleBackColor = True
        '
        'picSilver
        '
        Me.picSilver.Image = My.Resources.Resources.element_Silver
        Me.picSilver.Location = New System.Drawing.Point(133, 7)
        Me.picSilver.Name = "picSilver"
        Me.picSilver.Size = New System.Drawing.Size(25, 31)
        Me.picSilver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSilver.TabIndex = 77
        Me.picSilver.TabStop = False
        '
        'picBronze
        '
        Me.picBronze.Image = My.Resources.Resources.element_Bronze
        Me.picBronze.Location = New System.Drawing.Point(5, 7)
        Me.picBronze.Name = "picBronze"
        Me.picBronze.Size = New System.Drawing.Size(25, 31)
        Me.picBronze.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBronze.TabIndex = 76
        Me.picBronze.TabStop = False
        '
        'chkSilver
        '
        Me.chkSilver.AutoSize = True
        Me.chkSilver.Location = New System.Drawing.Point(164, 7)
        Me.chkSilver.Name = "chkSilver"
        Me.chkSilver.Size = New System.Drawing.Size(52, 17)
        Me.chkSilver.TabIndex = 75
        Me.chkSilver.Text = "Silver"
        Me.chkSilver.UseVisualStyleBackColor = True
        '
        'chkBronze
        '
        Me.chkBronze.AutoSize = True
        Me.chkBronze.Location = New System.Drawing.Point(36, 7)
        Me.chkBronze.Name = "chkBronze"
        Me.chkBronze.Size = New System.Drawing.Size(59, 17)
        Me.chkBronze.TabIndex = 74
        Me.chkBronze.Text = "Bronze"
        Me.chkBronze.UseVisualStyleBackColor = True
        '
        'chkTriStar
        '
        Me.chkTriStar.AutoSize = True
        Me.chkTriStar.Location = New System.Drawing.Point(395, 7)
        Me.chkTriStar.Name = "chkTriStar"
        Me.chkTriStar.Size = New System.Drawing.Size(38, 17)
        Me.chkTriStar.TabIndex = 69
        Me.chkTriStar.Text = "Tri"
        Me.chkTriStar.UseVisualStyleBackColor = True
        '
        'picTriStar
        '
        Me.picTriStar.Image = My.Resources.Resources.tristar
        Me.picTriStar.Location = New System.Drawing.Point(364, 7)
        Me.picTriStar.Name = "picTriStar"
        Me.picTriStar.Size = New System.Drawing.Size(25, 25)
        Me.picTriStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTriStar.TabIndex = 73
        Me.picTriStar.TabStop = False
        '
        'chkQuint
        '
        Me.chkQuint.AutoSize = True
        Me.chkQuint.Location = New System.Drawing.Point(36, 50)
        Me.chkQuint.Name = "chkQuint"
        Me.chkQuint.Size = New System.Drawing.Size(51, 17)
        Me.chkQuint.TabIndex = 70
        Me.chkQuint.Text = "Quint"
        Me.chkQuint.UseVisualStyleBackColor = True
        '
        'picQuintStar
        '
        Me.picQuintStar.Image = My.Resources.Resources.quintstar
        Me.picQuintStar.Location = New System.Drawing.Point(5, 50)
        Me.picQuintStar.Name = "picQuintStar"
        Me.picQuintStar.Size = New System.Drawing.Size(25, 25)
        Me.picQuintStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuintStar.TabIndex = 72
        Me.picQuintStar.TabStop = False
        '
        'picGold
        '
        Me.picGold.Image = My.Resources.Resources.element_Gold
        Me.picGold.Location = New System.Drawing.Point(251, 7)
        Me.picGold.Name = "picGold"
        Me.picGold.Size = New System.Drawing.Size(25, 31)
        Me.picGold.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGold.TabIndex = 71
        Me.picGold.TabStop = False
        '
        'chkGold
        '
        Me.chkGold.AutoSize = True
        Me.chkGold.Location = New System.Drawing.Point(281, 7)
        Me.chkGold.Name = "chkGold"
        Me.chkGold.Size = New System.Drawing.Size(48, 17)
        Me.chkGold.TabIndex = 68
        Me.chkGold.Text = "Gold"
        Me.chkGold.UseVisualStyleBackColor = True
        '
        'chkCatgirl
        '
        Me.chkCatgirl.AutoSize = True
        Me.chkCatgirl.Location = New System.Drawing.Point(407, 50)
        Me.chkCatgirl.Name = "chkCatgirl"
        Me.chkCatgirl.Size = New System.Drawing.Size(55, 17)
        Me.chkCatgirl.TabIndex = 66
        Me.chkCatgirl.Text = "Catgirl"
        Me.chkCatgirl.UseVisualStyleBackColor = True
        '
        'picCatgirl
        '
        Me.picCatgirl.Image = My.Resources.Resources.catgirl
        Me.picCatgirl.Location = New System.Drawing.Point(251, 50)
        Me.picCatgirl.Name = "picCatgirl"
        Me.picCatgirl.Size = New System.Drawing.Size(150, 26)
        Me.picCatgirl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCatgirl.TabIndex = 67
        Me.picCatgirl.TabStop = False
        '
        'picSeptua
        '
        Me.picSeptua.Image = My.Resources.Resources.septuastar
        Me.picSeptua.Location = New System.Drawing.Point(120, 50)
        Me.picSeptua.Name = "picSeptua"
        Me.picSeptua.Size = New System.Drawing.Size(55, 25)
        Me.picSeptua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSeptua.TabIndex = 65
        Me.picSeptua.TabStop = False
        '
        'chkSeptua
        '
        Me.chkSeptua.AutoSize = True
        Me.chkSeptua.Location = New System.Drawing.Point(181, 50)
        Me.chkSeptua.Name = "chkSeptua"
        Me.chkSeptua.Size = New System.Drawing.Size(60, 17)
        Me.chkSeptua.TabIndex = 64
        Me.chkSeptua.Text = "Septua"
        Me.chkSeptua.UseVisualStyleBackColor = True
        '
        'tabAwards
        '
        Me.tabAwards.Controls.Add(Me.chkPurpleCrystal)
        Me.tabAwards.Controls.Add(Me.chkBlueCrystal)
        Me.tabAwards.Controls.Add(Me.chkYellowCrystal)
        Me.tabAwards.Controls.Add(Me.picPurpleCrystal)
        Me.tabAwards.Controls.Add(Me.picBlueCrystal)
        Me.tabAwards.Controls.Add(Me.picYellowCrystal)
        Me.tabAwards.Controls.Add(Me.chkGoldenAt)
        Me.tabAwards.Controls.Add(Me.picGoldenAt)
        Me.tabAwards.Controls.Add(Me.picCookie)
        Me.tabAwards.Controls.Add(Me.picTwin)
        Me.tabAwards.Controls.Add(Me.picDull)
        Me.tabAwards.Controls.Add(Me.chkCookie)
        Me.tabAwards.Controls.Add(Me.chkTwin)
        Me.tabAwards.Controls.Add(Me.chkDull)
        Me.tabAwards.Location = New System.Drawing.Point(4, 22)
        Me.tabAwards.Name = "tabAwards"
        Me.tabAwards.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAwards.Size = New System.Drawing.Size(487, 120)
        Me.tabAwards.TabIndex = 1
        Me.tabAwards.Text = "Awards"
        Me.tabAwards.UseVisualStyleBackColor = True
        '
        'chkPurpleCrystal
        '
        Me.chkPurpleCrystal.AutoSize = True
        Me.chkPurpleCrystal.Location = New System.Drawing.Point(282, 50)
        Me.chkPurpleCrystal.Name = "chkPurpleCrystal"
        Me.chkPurpleCrystal.Size = New System.Drawing.Size(56, 17)
        Me.chkPurpleCrystal.TabIndex = 53
        Me.chkPurpleCrystal.Text = "Purple"
        Me.chkPurpleCrystal.UseVisualStyleBackColor = True
        '
        'chkBlueCrystal
        '
        Me.chkBlueCrystal.AutoSize = True
        Me.chkBlueCrystal.Location = New System.Drawing.Point(164, 50)
        Me.chkBlueCrystal.Name = "chkBlueCrystal"
        Me.chkBlueCrystal.Size = New System.Drawing.Size(47, 17)
        Me.chkBlueCrystal.TabIndex = 52
        Me.chkBlueCrystal.Text = "Blue"
        Me.chkBlueCrystal.UseVisualStyleBackColor = True
        '
        'chkYellowCrystal
        '
        Me.chkYellowCrystal.AutoSize = True
        Me.chkYellowCrystal.Location = New System.Drawing.Point(36, 50)
        Me.chkYellowCrystal.Name = "chkYellowCrystal"
        Me.chkYellowCrystal.Size = New System.Drawing.Size(57, 17)
        Me.chkYellowCrystal.TabIndex = 51
        Me.chkYellowCrystal.Text = "Yellow"
        Me.chkYellowCrystal.UseVisualStyleBackColor = True
        '
        'picPurpleCrystal
        '
        Me.picPurpleCrystal.Image = My.Resources.Resources.gemstone_purple
        Me.picPurpleCrystal.Location = New System.Drawing.Point(251, 50)
        Me.picPurpleCrystal.Name = "picPurpleCrystal"
        Me.picPurpleCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picPurpleCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPurpleCrystal.TabIndex = 50
        Me.picPurpleCrystal.TabStop = False
        '
        'picBlueCrystal
        '
        Me.picBlueCrystal.Image = My.Resources.Resources.gemstone_blue
        Me.picBlueCrystal.Location = New System.Drawing.Point(131, 50)
        Me.picBlueCrystal.Name = "picBlueCrystal"
        Me.picBlueCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picBlueCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBlueCrystal.TabIndex = 49
        Me.picBlueCrystal.TabStop = False
        '
        'picYellowCrystal
        '
        Me.picYellowCrystal.Image = My.Resources.Resources.gemstone_yellow
        Me.picYellowCrystal.Location = New System.Drawing.Point(5, 50)
        Me.picYellowCrystal.Name = "picYellowCrystal"
        Me.picYellowCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picYellowCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picYellowCrystal.TabIndex = 48
        Me.picYellowCrystal.TabStop = False
        '
        'chkGoldenAt
        '
        Me.chkGoldenAt.AutoSize = True
        Me.chkGoldenAt.Location = New System.Drawing.Point(394, 7)
        Me.chkGoldenAt.Name = "chkGoldenAt"
        Me.chkGoldenAt.Size = New System.Drawing.Size(73, 17)
        Me.chkGoldenAt.TabIndex = 45
        Me.chkGoldenAt.Text = "Golden At"
        Me.chkGoldenAt.UseVisualStyleBackColor = True
        '
        'picGoldenAt
        '
        Me.picGoldenAt.Image = My.Resources.Resources.goldenat
        Me.picGoldenAt.Location = New System.Drawing.Point(364, 7)
        Me.picGoldenAt.Name = "picGoldenAt"
        Me.picGoldenAt.Size = New System.Drawing.Size(25, 25)
        Me.picGoldenAt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGoldenAt.TabIndex = 44
        Me.picGoldenAt.TabStop = False
        '
        'picCookie
        '
        Me.picCookie.Image = My.Resources.Resources.cookie
        Me.picCookie.Location = New System.Drawing.Point(5, 7)
        Me.picCookie.Name = "picCookie"
        Me.picCookie.Size = New System.Drawing.Size(25, 25)
        Me.picCookie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCookie.TabIndex = 31
        Me.picCookie.TabStop = False
        '
        'picTwin
        '
        Me.picTwin.Image = My.Resources.Resources.tjewel
        Me.picTwin.Location = New System.Drawing.Point(133, 7)
        Me.picTwin.Name = "picTwin"
        Me.picTwin.Size = New System.Drawing.Size(25, 25)
        Me.picTwin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTwin.TabIndex = 32
        Me.picTwin.TabStop = False
        '
        'picDull
        '
        Me.picDull.Image = My.Resources.Resources.dgem
        Me.picDull.Location = New System.Drawing.Point(251, 7)
        Me.picDull.Name = "picDull"
        Me.picDull.Size = New System.Drawing.Size(25, 25)
        Me.picDull.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDull.TabIndex = 33
        Me.picDull.TabStop = False
        '
        'chkCookie
        '
        Me.chkCookie.AutoSize = True
        Me.chkCookie.Location = New System.Drawing.Point(36, 7)
        Me.chkCookie.Name = "chkCookie"
        Me.chkCookie.Size = New System.Drawing.Size(59, 17)
        Me.chkCookie.TabIndex = 26
        Me.chkCookie.Text = "Cookie"
        Me.chkCookie.UseVisualStyleBackColor = True
        '
        'chkTwin
        '
        Me.chkTwin.AutoSize = True
        Me.chkTwin.Location = New System.Drawing.Point(164, 6)
        Me.chkTwin.Name = "chkTwin"
        Me.chkTwin.Size = New System.Drawing.Size(49, 17)
        Me.chkTwin.TabIndex = 27
        Me.chkTwin.Text = "Twin"
        Me.chkTwin.UseVisualStyleBackColor = True
        '
        'chkDull
        '
        Me.chkDull.AutoSize = True
        Me.chkDull.Location = New System.Drawing.Point(282, 7)
        Me.chkDull.Name = "chkDull"
        Me.chkDull.Size = New System.Drawing.Size(44, 17)
        Me.chkDull.TabIndex = 28
        Me.chkDull.Text = "Dull"
        Me.chkDull.UseVisualStyleBackColor = True
        '
        'lblDays
        '
        Me.lblDays.AutoSize = True
        Me.lblDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.Location = New System.Drawing.Point(409, 350)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(100, 13)
        Me.lblDays.TabIndex = 18
        Me.lblDays.Text = "Days Registered"
        '
        'txtDays
        '
        Me.txtDays.Location = New System.Drawing.Point(343, 347)
        Me.txtDays.Name = "txtDays"
        Me.txtDays.ReadOnly = True
        Me.txtDays.Size = New System.Drawing.Size(60, 20)
        Me.txtDays.TabIndex = 19
        '
        'txtExpungePower
        '
        Me.txtExpungePower.Location = New System.Drawing.Point(114, 347)
        Me.txtExpungePower.Name = "txtExpungePower"
        Me.txtExpungePower.ReadOnly = True
        Me.txtExpungePower.Size = New System.Drawing.Size(60, 20)
        Me.txtExpungePower.TabIndex = 17
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(10, 377)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(430, 377)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 13
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'grpPower
        '
        Me.grpPower.Controls.Add(Me.txtKt)
        Me.grpPower.Controls.Add(Me.lblKt)
        Me.grpPower.Controls.Add(Me.txtMultiplier)
        Me.grpPower.Controls.Add(Me.lblMultiplier)
        Me.grpPower.Controls.Add(Me.txtPNRatio)
        Me.grpPower.Controls.Add(Me.txtPower)
        Me.grpPower.Controls.Add(Me.lblPNRatio)
        Me.grpPower.Controls.Add(Me.lblPowerTotal)
        Me.grpPower.Location = New System.Drawing.Point(357, 12)
        Me.grpPower.Name = "grpPower"
        Me.grpPower.Size = New System.Drawing.Size(152, 100)
        Me.grpPower.TabIndex = 15
        Me.grpPower.TabStop = False
        Me.grpPower.Text = "Power"
        '
        'txtKt
        '
        Me.txtKt.Location = New System.Drawing.Point(9, 71)
        Me.txtKt.Name = "txtKt"
        Me.txtKt.ReadOnly = True
        Me.txtKt.Size = New System.Drawing.Size(60, 20)
        Me.txtKt.TabIndex = 5
        '
        'lblKt
        '
        Me.lblKt.AutoSize = True
        Me.lblKt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKt.Location = New System.Drawing.Point(6, 55)
        Me.lblKt.Name = "lblKt"
        Me.lblKt.Size = New System.Drawing.Size(19, 13)
        Me.lblKt.TabIndex = 4
        Me.lblKt.Text = "Kt"
        '
        'txtMultiplier
        '
        Me.txtMultiplier.Location = New System.Drawing.Point(83, 71)
        Me.txtMultiplier.Name = "txtMultiplier"
        Me.txtMultiplier.ReadOnly = True
        Me.txtMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtMultiplier.TabIndex = 7
        '
        'lblMultiplier
        '
        Me.lblMultiplier.AutoSize = True
        Me.lblMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiplier.Location = New System.Drawing.Point(80, 55)
        Me.lblMultiplier.Name = "lblMultiplier"
        Me.lblMultiplier.Size = New System.Drawing.Size(58, 13)
        Me.lblMultiplier.TabIndex = 6
        Me.lblMultiplier.Text = "Multiplier"
        '
        'txtPNRatio
        '
        Me.txtPNRatio.Location = New System.Drawing.Point(83, 32)
        Me.txtPNRatio.Name = "txtPNRatio"
        Me.txtPNRatio.ReadOnly = True
        Me.txtPNRatio.Size = New System.Drawing.Size(60, 20)
        Me.txtPNRatio.TabIndex = 3
        '
        'txtPower
        '
        Me.txtPower.Location = New System.Drawing.Point(9, 32)
        Me.txtPower.Name = "txtPower"
        Me.txtPower.ReadOnly = True
        Me.txtPower.Size = New System.Drawing.Size(60, 20)
        Me.txtPower.TabIndex = 1
        '
        'lblPNRatio
        '
        Me.lblPNRatio.AutoSize = True
        Me.lblPNRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPNRatio.Location = New System.Drawing.Point(80, 16)
        Me.lblPNRatio.Name = "lblPNRatio"
        Me.lblPNRatio.Size = New System.Drawing.Size(64, 13)
        Me.lblPNRatio.TabIndex = 2
        Me.lblPNRatio.Text = "P/N Ratio"
        '
        'lblPowerTotal
        '
        Me.lblPowerTotal.AutoSize = True
        Me.lblPowerTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerTotal.Location = New System.Drawing.Point(6, 16)
        Me.lblPowerTotal.Name = "lblPowerTotal"
        Me.lblPowerTotal.Size = New System.Drawing.Size(42, 13)
        Me.lblPowerTotal.TabIndex = 0
        Me.lblPowerTotal.Text = "Power"
        '
        'grpKarma
        '
        Me.grpKarma.Controls.Add(Me.numPos)
        Me.grpKarma.Controls.Add(Me.numNeg)
        Me.grpKarma.Controls.Add(Me.picKarmaUp)
        Me.grpKarma.Controls.Add(Me.picKarmaDown)
        Me.grpKarma.Controls.Add(Me.picKarmaBar)
        Me.grpKarma.Controls.Add(Me.lblKtName)
        Me.grpKarma.Controls.Add(Me.lblNegative)
        Me.grpKarma.Controls.Add(Me.lblPositive)
        Me.grpKarma.Location = New System.Drawing.Point(14, 12)
        Me.grpKarma.Name = "grpKarma"
        Me.grpKarma.Size = New System.Drawing.Size(337, 100)
        Me.grpKarma.TabIndex = 11
        Me.grpKarma.TabStop = False
        Me.grpKarma.Text = "Karma"
        '
        'numPos
        '
        Me.numPos.ForeColor = System.Drawing.Color.Green
        Me.numPos.Location = New System.Drawing.Point(255, 45)
        Me.numPos.Maximum = New Decimal(New Integer() {20000000, 0, 0, 0})
        Me.numPos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numPos.Name = "numPos"
        Me.numPos.Size = New System.Drawing.Size(76, 20)
        Me.numPos.TabIndex = 3
        Me.numPos.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numNeg
        '
        Me.numNeg.ForeColor = System.Drawing.Color.Red
        Me.numNeg.Location = New System.Drawing.Point(9, 45)
        Me.numNeg.Maximum = New Decimal(New Integer() {20000000, 0, 0, 0})
        Me.numNeg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numNeg.Name = "numNeg"
        Me.numNeg.Size = New System.Drawing.Size(76, 20)
        Me.numNeg.TabIndex = 1
        Me.numNeg.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'picKarmaUp
        '
        Me.picKarmaUp.BackColor = System.Drawing.Color.Transparent
        Me.picKarmaUp.Image = My.Resources.Resources.karma_up
        Me.picKarmaUp.Location = New System.Drawing.Point(220, 40)
        Me.picKarmaUp.Name = "picKarmaUp"
        Me.picKarmaUp.Size = New System.Drawing.Size(25, 25)
        Me.picKarmaUp.TabIndex = 2
        Me.picKarmaUp.TabStop = False
        '
        'picKarmaDown
        '
        Me.picKarmaDown.BackColor = System.Drawing.Color.Transparent
        Me.picKarmaDown.Image = My.Resources.Resources.karma_down
        Me.picKarmaDown.Location = New System.Drawing.Point(91, 40)
        Me.picKarmaDown.Name = "picKarmaDown"
        Me.picKarmaDown.Size = New System.Drawing.Size(25, 25)
        Me.picKarmaDown.TabIndex = 1
        Me.picKarmaDown.TabStop = False
        '
        'picKarmaBar
        '
        Me.picKarmaBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.picKarmaBar.Image = My.Resources.Resources.karma_lv_13
        Me.picKarmaBar.Location = New System.Drawing.Point(107, 44)
        Me.picKarmaBar.Name = "picKarmaBar"
        Me.picKarmaBar.Size = New System.Drawing.Size(124, 17)
        Me.picKarmaBar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picKarmaBar.TabIndex = 0
        Me.picKarmaBar.TabStop = False
        '
        'lblKtName
        '
        Me.lblKtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKtName.Location = New System.Drawing.Point(9, 68)
        Me.lblKtName.Name = "lblKtName"
        Me.lblKtName.Size = New System.Drawing.Size(322, 16)
        Me.lblKtName.TabIndex = 4
        Me.lblKtName.Text = "Karma Level"
        Me.lblKtName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNegative
        '
        Me.lblNegative.AutoSize = True
        Me.lblNegative.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNegative.Location = New System.Drawing.Point(6, 29)
        Me.lblNegative.Name = "lblNegative"
        Me.lblNegative.Size = New System.Drawing.Size(58, 13)
        Me.lblNegative.TabIndex = 0
        Me.lblNegative.Text = "Negative"
        '
        'lblPositive
        '
        Me.lblPositive.AutoSize = True
        Me.lblPositive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPositive.Location = New System.Drawing.Point(279, 29)
        Me.lblPositive.Name = "lblPositive"
        Me.lblPositive.Size = New System.Drawing.Size(52, 13)
        Me.lblPositive.TabIndex = 2
        Me.lblPositive.Text = "Positive"
        '
        'grpProfile
        '
        Me.grpProfile.Controls.Add(Me.numPTank)
        Me.grpProfile.Controls.Add(Me.lblPowerTank)
        Me.grpProfile.Controls.Add(Me.numLevel)
        Me.grpProfile.Controls.Add(Me.numPosts)
        Me.grpProfile.Controls.Add(Me.lblLevel)
        Me.grpProfile.Controls.Add(Me.lblPosts)
        Me.grpProfile.Controls.Add(Me.lblToday)
        Me.grpProfile.Controls.Add(Me.dateToday)
        Me.grpProfile.Location = New System.Drawing.Point(14, 118)
        Me.grpProfile.Name = "grpProfile"
        Me.grpProfile.Size = New System.Drawing.Size(495, 71)
        Me.grpProfile.TabIndex = 12
        Me.grpProfile.TabStop = False
        Me.grpProfile.Text = "Profile"
        '
        'frmKarma
        '
        Me.AcceptButton = Me.btnCalculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(519, 412)
        Me.Controls.Add(Me.btnProfile)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.txtDays)
        Me.Controls.Add(Me.txtExpungePower)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblExpungePower)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.grpPower)
        Me.Controls.Add(Me.grpKarma)
        Me.Controls.Add(Me.grpProfile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmKarma"
        Me.Text = "Karma and Power Tool"
        CType(Me.picBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRainbow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabAuras.ResumeLayout(False)
        Me.tabAuras.PerformLayout()
        CType(Me.picRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOrange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIndigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picViolet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStars.ResumeLayout(False)
        Me.tabStars.PerformLayout()
        CType(Me.picSilver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBronze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTriStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuintStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCatgirl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSeptua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAwards.ResumeLayout(False)
        Me.tabAwards.PerformLayout()
        CType(Me.picPurpleCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlueCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYellowCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGoldenAt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCookie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDull, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPower.ResumeLayout(False)
        Me.grpPower.PerformLayout()
        Me.grpKarma.ResumeLayout(False)
        Me.grpKarma.PerformLayout()
        CType(Me.numPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKarmaUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKarmaDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKarmaBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProfile.ResumeLayout(False)
        Me.grpProfile.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents btnProfile As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabAuras As System.Windows.Forms.TabPage
    Friend WithEvents picRed As System.Windows.Forms.PictureBox
    Friend WithEvents picOrange As System.Windows.Forms.PictureBox
    Friend WithEvents picYellow As System.Windows.Forms.PictureBox
    Friend WithEvents picGreen As System.Windows.Forms.PictureBox
    Friend WithEvents picIndigo As System.Windows.Forms.PictureBox
    Friend WithEvents picBlue As System.Windows.Forms.PictureBox
    Friend WithEvents picViolet As System.Windows.Forms.PictureBox
    Friend WithEvents picBlack As System.Windows.Forms.PictureBox
    Friend WithEvents picWhite As System.Windows.Forms.PictureBox
    Friend WithEvents picRainbow As System.Windows.Forms.PictureBox
    Friend WithEvents chkRainbow As System.Windows.Forms.CheckBox
    Friend WithEvents chkRed As System.Windows.Forms.CheckBox
    Friend WithEvents chkOrange As System.Windows.Forms.CheckBox
    Friend WithEvents chkYellow As System.Windows.Forms.CheckBox
    Friend WithEvents chkWhite As System.Windows.Forms.CheckBox
    Friend WithEvents chkGreen As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlack As System.Windows.Forms.CheckBox
    Friend WithEvents chkIndigo As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlue As System.Windows.Forms.CheckBox
    Friend WithEvents chkViolet As System.Windows.Forms.CheckBox
    Friend WithEvents tabStars As System.Windows.Forms.TabPage
    Friend WithEvents tabAwards As System.Windows.Forms.TabPage
    Friend WithEvents chkGoldenAt As System.Windows.Forms.CheckBox
    Friend WithEvents picGoldenAt As System.Windows.Forms.PictureBox
    Friend WithEvents picCookie As System.Windows.Forms.PictureBox
    Friend WithEvents picTwin As System.Windows.Forms.PictureBox
    Friend WithEvents picDull As System.Windows.Forms.PictureBox
    Friend WithEvents chkCookie As System.Windows.Forms.CheckBox
    Friend WithEvents chkTwin As System.Windows.Forms.CheckBox
    Friend WithEvents chkDull As System.Windows.Forms.CheckBox
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents txtDays As System.Windows.Forms.TextBox
    Friend WithEvents txtExpungePower As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblExpungePower As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents grpPower As System.Windows.Forms.GroupBox
    Friend WithEvents txtKt As System.Windows.Forms.TextBox
    Friend WithEvents lblKt As System.Windows.Forms.Label
    Friend WithEvents txtMultiplier As System.Windows.Forms.TextBox
    Friend WithEvents lblMultiplier As System.Windows.Forms.Label
    Friend WithEvents txtPNRatio As System.Windows.Forms.TextBox
    Friend WithEvents txtPower As System.Windows.Forms.TextBox
    Friend WithEvents lblPNRatio As System.Windows.Forms.Label
    Friend WithEvents lblPowerTotal As System.Windows.Forms.Label
    Friend WithEvents grpKarma As System.Windows.Forms.GroupBox
    Friend WithEvents numPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents numNeg As System.Windows.Forms.NumericUpDown
    Friend WithEvents picKarmaUp As System.Windows.Forms.PictureBox
    Friend WithEvents picKarmaDown As System.Windows.Forms.PictureBox
    Friend WithEvents picKarmaBar As System.Windows.Forms.PictureBox
    Friend WithEvents lblKtName As System.Windows.Forms.Label
    Friend WithEvents lblNegative As System.Windows.Forms.Label
    Friend WithEvents lblPositive As System.Windows.Forms.Label
    Friend WithEvents grpProfile As System.Windows.Forms.GroupBox
    Friend WithEvents numPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPowerTank As System.Windows.Forms.Label
    Friend WithEvents numLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPosts As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents lblPosts As System.Windows.Forms.Label
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents dateToday As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkPurpleCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlueCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkYellowCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents picPurpleCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picBlueCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picYellowCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picSilver As System.Windows.Forms.PictureBox
    Friend WithEvents picBronze As System.Windows.Forms.PictureBox
    Friend WithEvents chkSilver As System.Windows.Forms.CheckBox
    Friend WithEvents chkBronze As System.Windows.Forms.CheckBox
    Friend WithEvents chkTriStar As System.Windows.Forms.CheckBox
    Friend WithEvents picTriStar As System.Windows.Forms.PictureBox
    Friend WithEvents chkQuint As System.Windows.Forms.CheckBox
    Friend WithEvents picQuintStar As System.Windows.Forms.PictureBox
    Friend WithEvents picGold As System.Windows.Forms.PictureBox
    Friend WithEvents chkGold As System.Windows.Forms.CheckBox
    Friend WithEvents chkCatgirl As System.Windows.Forms.CheckBox
    Friend WithEvents picCatgirl As System.Windows.Forms.PictureBox
    Friend WithEvents picSeptua As System.Windows.Forms.PictureBox
    Friend WithEvents chkSeptua As System.Windows.Forms.CheckBox
End Class
