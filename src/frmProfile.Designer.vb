<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfile
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents chkLock As System.Windows.Forms.CheckBox
    Friend WithEvents grpProfile As System.Windows.Forms.GroupBox
    Friend WithEvents numLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLvl As System.Windows.Forms.Label
    Friend WithEvents lblDateReg As System.Windows.Forms.Label
    Friend WithEvents lblCP As System.Windows.Forms.Label
    Friend WithEvents dateRegistered As System.Windows.Forms.DateTimePicker
    Friend WithEvents numPosts As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPosts As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents profileTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabAuras As System.Windows.Forms.TabPage
    Friend WithEvents picRed As System.Windows.Forms.PictureBox
    Friend WithEvents chkYellow As System.Windows.Forms.CheckBox
    Friend WithEvents chkGreen As System.Windows.Forms.CheckBox
    Friend WithEvents picRainbow As System.Windows.Forms.PictureBox
    Friend WithEvents chkIndigo As System.Windows.Forms.CheckBox
    Friend WithEvents picWhite As System.Windows.Forms.PictureBox
    Friend WithEvents chkViolet As System.Windows.Forms.CheckBox
    Friend WithEvents picBlack As System.Windows.Forms.PictureBox
    Friend WithEvents chkBlue As System.Windows.Forms.CheckBox
    Friend WithEvents picViolet As System.Windows.Forms.PictureBox
    Friend WithEvents chkBlack As System.Windows.Forms.CheckBox
    Friend WithEvents picBlue As System.Windows.Forms.PictureBox
    Friend WithEvents chkWhite As System.Windows.Forms.CheckBox
    Friend WithEvents chkRed As System.Windows.Forms.CheckBox
    Friend WithEvents picIndigo As System.Windows.Forms.PictureBox
    Friend WithEvents chkOrange As System.Windows.Forms.CheckBox
    Friend WithEvents picGreen As System.Windows.Forms.PictureBox
    Friend WithEvents chkRainbow As System.Windows.Forms.CheckBox
    Friend WithEvents picOrange As System.Windows.Forms.PictureBox
    Friend WithEvents picYellow As System.Windows.Forms.PictureBox
    Friend WithEvents tabStars As System.Windows.Forms.TabPage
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
    Friend WithEvents tabPerks As System.Windows.Forms.TabPage
    Friend WithEvents lblExpPerk As System.Windows.Forms.Label
    Friend WithEvents cboExpPerk As System.Windows.Forms.ComboBox
    Friend WithEvents lblCreditPerk As System.Windows.Forms.Label
    Friend WithEvents cboCreditPerk As System.Windows.Forms.ComboBox
    Friend WithEvents tabAwards As System.Windows.Forms.TabPage
    Friend WithEvents chkGoldenAt As System.Windows.Forms.CheckBox
    Friend WithEvents picGoldenAt As System.Windows.Forms.PictureBox
    Friend WithEvents picCookie As System.Windows.Forms.PictureBox
    Friend WithEvents picTwin As System.Windows.Forms.PictureBox
    Friend WithEvents picDull As System.Windows.Forms.PictureBox
    Friend WithEvents chkCookie As System.Windows.Forms.CheckBox
    Friend WithEvents chkTwin As System.Windows.Forms.CheckBox
    Friend WithEvents chkDull As System.Windows.Forms.CheckBox
    Friend WithEvents tabAbilities As System.Windows.Forms.TabPage
    Friend WithEvents numSparkofLife As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAbsorb As System.Windows.Forms.NumericUpDown
    Friend WithEvents picSparkofLife As System.Windows.Forms.PictureBox
    Friend WithEvents picAbsorb As System.Windows.Forms.PictureBox
    Friend WithEvents numExpPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents picExpPlus As System.Windows.Forms.PictureBox
    Friend WithEvents numAvgPost As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAvgPost As System.Windows.Forms.Label
    Friend WithEvents tabToplist As System.Windows.Forms.TabPage
    Friend WithEvents numCleanup As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCleanup As System.Windows.Forms.Label
    Friend WithEvents lblEHTracker As System.Windows.Forms.Label
    Friend WithEvents numEHTracker As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHath As System.Windows.Forms.Label
    Friend WithEvents lblUploader As System.Windows.Forms.Label
    Friend WithEvents lblTagging As System.Windows.Forms.Label
    Friend WithEvents lblGallery As System.Windows.Forms.Label
    Friend WithEvents numHath As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUploader As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTagging As System.Windows.Forms.NumericUpDown
    Friend WithEvents numGallery As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkPurpleCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlueCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkYellowCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents picPurpleCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picBlueCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picYellowCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents tabTraining As System.Windows.Forms.TabPage
    Friend WithEvents lblPowerTank As System.Windows.Forms.Label
    Friend WithEvents numPowerTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdeptLearner As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAdept As System.Windows.Forms.Label
    Friend WithEvents picOCBoost As System.Windows.Forms.PictureBox
    Friend WithEvents picSPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picMPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picHPTank As System.Windows.Forms.PictureBox
    Friend WithEvents numOCTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numHPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numShadowVeil As System.Windows.Forms.NumericUpDown
    Friend WithEvents numHaste As System.Windows.Forms.NumericUpDown
    Friend WithEvents picShadowVeil As System.Windows.Forms.PictureBox
    Friend WithEvents picHaste As System.Windows.Forms.PictureBox
    Friend WithEvents numReviewer As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblReviewer As System.Windows.Forms.Label
    Friend WithEvents lblMiscPosting As System.Windows.Forms.Label
    Friend WithEvents numMiscPosting As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSnowflakeEsteem As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnowflakePride As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnowflakeHand As System.Windows.Forms.CheckBox
    Friend WithEvents picSnowflakeEsteem As System.Windows.Forms.PictureBox
    Friend WithEvents picSnowflakePride As System.Windows.Forms.PictureBox
    Friend WithEvents picSnowflakeHand As System.Windows.Forms.PictureBox
    Friend WithEvents numSpiritShield As System.Windows.Forms.NumericUpDown
    Friend WithEvents picSpiritShield As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkLock = New System.Windows.Forms.CheckBox()
        Me.numLevel = New System.Windows.Forms.NumericUpDown()
        Me.lblLvl = New System.Windows.Forms.Label()
        Me.lblDateReg = New System.Windows.Forms.Label()
        Me.lblCP = New System.Windows.Forms.Label()
        Me.dateRegistered = New System.Windows.Forms.DateTimePicker()
        Me.numPosts = New System.Windows.Forms.NumericUpDown()
        Me.lblPosts = New System.Windows.Forms.Label()
        Me.cboExpPerk = New System.Windows.Forms.ComboBox()
        Me.cboCreditPerk = New System.Windows.Forms.ComboBox()
        Me.numSparkofLife = New System.Windows.Forms.NumericUpDown()
        Me.numAbsorb = New System.Windows.Forms.NumericUpDown()
        Me.picSparkofLife = New System.Windows.Forms.PictureBox()
        Me.picAbsorb = New System.Windows.Forms.PictureBox()
        Me.numExpPlus = New System.Windows.Forms.NumericUpDown()
        Me.picExpPlus = New System.Windows.Forms.PictureBox()
        Me.lblAvgPost = New System.Windows.Forms.Label()
        Me.numAvgPost = New System.Windows.Forms.NumericUpDown()
        Me.numCleanup = New System.Windows.Forms.NumericUpDown()
        Me.lblCleanup = New System.Windows.Forms.Label()
        Me.lblEHTracker = New System.Windows.Forms.Label()
        Me.numEHTracker = New System.Windows.Forms.NumericUpDown()
        Me.lblHath = New System.Windows.Forms.Label()
        Me.lblUploader = New System.Windows.Forms.Label()
        Me.lblTagging = New System.Windows.Forms.Label()
        Me.lblGallery = New System.Windows.Forms.Label()
        Me.numHath = New System.Windows.Forms.NumericUpDown()
        Me.numUploader = New System.Windows.Forms.NumericUpDown()
        Me.numTagging = New System.Windows.Forms.NumericUpDown()
        Me.numGallery = New System.Windows.Forms.NumericUpDown()
        Me.lblPowerTank = New System.Windows.Forms.Label()
        Me.numAdeptLearner = New System.Windows.Forms.NumericUpDown()
        Me.lblAdept = New System.Windows.Forms.Label()
        Me.picOCBoost = New System.Windows.Forms.PictureBox()
        Me.picSPTank = New System.Windows.Forms.PictureBox()
        Me.picMPTank = New System.Windows.Forms.PictureBox()
        Me.picHPTank = New System.Windows.Forms.PictureBox()
        Me.numShadowVeil = New System.Windows.Forms.NumericUpDown()
        Me.numHaste = New System.Windows.Forms.NumericUpDown()
        Me.picShadowVeil = New System.Windows.Forms.PictureBox()
        Me.picHaste = New System.Windows.Forms.PictureBox()
        Me.numPowerTank = New System.Windows.Forms.NumericUpDown()
        Me.lblExpPerk = New System.Windows.Forms.Label()
        Me.lblCreditPerk = New System.Windows.Forms.Label()
        Me.numReviewer = New System.Windows.Forms.NumericUpDown()
        Me.lblReviewer = New System.Windows.Forms.Label()
        Me.lblMiscPosting = New System.Windows.Forms.Label()
        Me.numMiscPosting = New System.Windows.Forms.NumericUpDown()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.grpProfile = New System.Windows.Forms.GroupBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.profileTabControl = New System.Windows.Forms.TabControl()
        Me.tabAuras = New System.Windows.Forms.TabPage()
        Me.picRed = New System.Windows.Forms.PictureBox()
        Me.chkYellow = New System.Windows.Forms.CheckBox()
        Me.chkGreen = New System.Windows.Forms.CheckBox()
        Me.picRainbow = New System.Windows.Forms.PictureBox()
        Me.chkIndigo = New System.Windows.Forms.CheckBox()
        Me.picWhite = New System.Windows.Forms.PictureBox()
        Me.chkViolet = New System.Windows.Forms.CheckBox()
        Me.picBlack = New System.Windows.Forms.PictureBox()
        Me.chkBlue = New System.Windows.Forms.CheckBox()
        Me.picViolet = New System.Windows.Forms.PictureBox()
        Me.chkBlack = New System.Windows.Forms.CheckBox()
        Me.picBlue = New System.Windows.Forms.PictureBox()
        Me.chkWhite = New System.Windows.Forms.CheckBox()
        Me.chkRed = New System.Windows.Forms.CheckBox()
        Me.picIndigo = New System.Windows.Forms.PictureBox()
        Me.chkOrange = New System.Windows.Forms.CheckBox()
        Me.picGreen = New System.Windows.Forms.PictureBox()
        Me.chkRainbow = New System.Windows.Forms.CheckBox()
        Me.picOrange = New System.Windows.Forms.PictureBox()
        Me.picYellow = New System.Windows.Forms.PictureBox()
        Me.tabStars = New System.Windows.Forms.TabPage()
        Me.picSilver = New System.Windows.Forms.PictureBox()
        Me.picBronze = New System.Windows.Forms.PictureBox()
        Me.chkSilver = New System.Windows.Forms.CheckBox()
        Me.chkBronze = New System.Windows.Forms.CheckBox()
        Me.chkTriStar = New System.Windows.Forms.CheckBox()
        Me.picTriStar = New System.Windows.Forms.PictureBox()
        Me.chkQuint = New System.Windows.Forms.CheckBox()
        Me.picQuintStar = New System.Windows.Forms.PictureBox()
        Me.picGold = New System.Windows.Forms.PictureBox()
        Me.chkGold = New System.Windows.Forms.CheckBox()
        Me.chkCatgirl = New System.Windows.Forms.CheckBox()
        Me.picCatgirl = New System.Windows.Forms.PictureBox()
        Me.picSeptua = New System.Windows.Forms.PictureBox()
        Me.chkSeptua = New System.Windows.Forms.CheckBox()
        Me.tabPerks = New System.Windows.Forms.TabPage()
        Me.tabAwards = New System.Windows.Forms.TabPage()
        Me.chkSnowflakeEsteem = New System.Windows.Forms.CheckBox()
        Me.chkSnowflakePride = New System.Windows.Forms.CheckBox()
        Me.chkSnowflakeHand = New System.Windows.Forms.CheckBox()
        Me.picSnowflakeEsteem = New System.Windows.Forms.PictureBox()
        Me.picSnowflakePride = New System.Windows.Forms.PictureBox()
        Me.picSnowflakeHand = New System.Windows.Forms.PictureBox()
        Me.chkPurpleCrystal = New System.Windows.Forms.CheckBox()
        Me.chkBlueCrystal = New System.Windows.Forms.CheckBox()
        Me.chkYellowCrystal = New System.Windows.Forms.CheckBox()
        Me.picPurpleCrystal = New System.Windows.Forms.PictureBox()
        Me.picBlueCrystal = New System.Windows.Forms.PictureBox()
        Me.picYellowCrystal = New System.Windows.Forms.PictureBox()
        Me.chkGoldenAt = New System.Windows.Forms.CheckBox()
        Me.picGoldenAt = New System.Windows.Forms.PictureBox()
        Me.picCookie = New System.Windows.Forms.PictureBox()
        Me.picTwin = New System.Windows.Forms.PictureBox()
        Me.picDull = New System.Windows.Forms.PictureBox()
        Me.chkCookie = New System.Windows.Forms.CheckBox()
        Me.chkTwin = New System.Windows.Forms.CheckBox()
        Me.chkDull = New System.Windows.Forms.CheckBox()
        Me.tabToplist = New System.Windows.Forms.TabPage()
        Me.tabAbilities = New System.Windows.Forms.TabPage()
        Me.numOCTank = New System.Windows.Forms.NumericUpDown()
        Me.numMPTank = New System.Windows.Forms.NumericUpDown()
        Me.numSPTank = New System.Windows.Forms.NumericUpDown()
        Me.numHPTank = New System.Windows.Forms.NumericUpDown()
        Me.tabTraining = New System.Windows.Forms.TabPage()
        Me.numSpiritShield = New System.Windows.Forms.NumericUpDown()
        Me.picSpiritShield = New System.Windows.Forms.PictureBox()
        CType(Me.numLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSparkofLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAbsorb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSparkofLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAbsorb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExpPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAvgPost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCleanup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEHTracker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUploader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTagging, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGallery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAdeptLearner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOCBoost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSPTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMPTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHPTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numShadowVeil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHaste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picShadowVeil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHaste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPowerTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numReviewer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMiscPosting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProfile.SuspendLayout()
        Me.profileTabControl.SuspendLayout()
        Me.tabAuras.SuspendLayout()
        CType(Me.picRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRainbow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picViolet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIndigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOrange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStars.SuspendLayout()
        CType(Me.picSilver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBronze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTriStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuintStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCatgirl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSeptua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPerks.SuspendLayout()
        Me.tabAwards.SuspendLayout()
        CType(Me.picSnowflakeEsteem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSnowflakePride, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSnowflakeHand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPurpleCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlueCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYellowCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGoldenAt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCookie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDull, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabToplist.SuspendLayout()
        Me.tabAbilities.SuspendLayout()
        CType(Me.numOCTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMPTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSPTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHPTank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTraining.SuspendLayout()
        CType(Me.numSpiritShield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpiritShield, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkLock
        '
        Me.chkLock.AutoSize = True
        Me.chkLock.Location = New System.Drawing.Point(16, 262)
        Me.chkLock.Name = "chkLock"
        Me.chkLock.Size = New System.Drawing.Size(82, 17)
        Me.chkLock.TabIndex = 2
        Me.chkLock.Text = "Lock Profile"
        Me.ToolTips.SetToolTip(Me.chkLock, "Prevents other dialogs in the calculator from modifying these settings.")
        Me.chkLock.UseVisualStyleBackColor = True
        '
        'numLevel
        '
        Me.numLevel.Location = New System.Drawing.Point(361, 38)
        Me.numLevel.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLevel.Name = "numLevel"
        Me.numLevel.Size = New System.Drawing.Size(52, 20)
        Me.numLevel.TabIndex = 7
        Me.ToolTips.SetToolTip(Me.numLevel, "Your Henjutsu Level")
        '
        'lblLvl
        '
        Me.lblLvl.AutoSize = True
        Me.lblLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLvl.Location = New System.Drawing.Point(358, 18)
        Me.lblLvl.Name = "lblLvl"
        Me.lblLvl.Size = New System.Drawing.Size(38, 13)
        Me.lblLvl.TabIndex = 6
        Me.lblLvl.Text = "Level"
        Me.ToolTips.SetToolTip(Me.lblLvl, "Your Henjutsu Level")
        '
        'lblDateReg
        '
        Me.lblDateReg.AutoSize = True
        Me.lblDateReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateReg.Location = New System.Drawing.Point(6, 18)
        Me.lblDateReg.Name = "lblDateReg"
        Me.lblDateReg.Size = New System.Drawing.Size(86, 13)
        Me.lblDateReg.TabIndex = 0
        Me.lblDateReg.Text = "Registered on"
        Me.ToolTips.SetToolTip(Me.lblDateReg, "The Date and Time you Registered. You can find this information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in E-Hen" & _
                "tai Forum's Control Panel")
        '
        'lblCP
        '
        Me.lblCP.AutoSize = True
        Me.lblCP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCP.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblCP.Location = New System.Drawing.Point(406, 74)
        Me.lblCP.Name = "lblCP"
        Me.lblCP.Size = New System.Drawing.Size(80, 13)
        Me.lblCP.TabIndex = 8
        Me.lblCP.Text = "View EH Profile"
        Me.ToolTips.SetToolTip(Me.lblCP, "Click here to go to E-Hentai's Forum and see" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the forum control p" & _
                "anel where you can get" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "info such as your post count and date registe" & _
                "red.")
        '
        'dateRegistered
        '
        Me.dateRegistered.CustomFormat = "MMM dd yyyy, HH:mm"
        Me.dateRegistered.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateRegistered.Location = New System.Drawing.Point(6, 38)
        Me.dateRegistered.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dateRegistered.MinDate = New Date(2005, 1, 1, 0, 0, 0, 0)
        Me.dateRegistered.Name = "dateRegistered"
        Me.dateRegistered.Size = New System.Drawing.Size(151, 20)
        Me.dateRegistered.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.dateRegistered, "The Date and Time you Registered. You can find this information" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the Us" & _
                "er CP section of the E-hentai Forums.")
        Me.dateRegistered.Value = New Date(2005, 1, 1, 0, 0, 0, 0)
        '
        'numPosts
        '
        Me.numPosts.Location = New System.Drawing.Point(174, 38)
        Me.numPosts.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.numPosts.Name = "numPosts"
        Me.numPosts.Size = New System.Drawing.Size(94, 20)
        Me.numPosts.TabIndex = 3
        Me.ToolTips.SetToolTip(Me.numPosts, "Your total number of posts on the E-Hentai Forums.")
        '
        'lblPosts
        '
        Me.lblPosts.AutoSize = True
        Me.lblPosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosts.Location = New System.Drawing.Point(171, 18)
        Me.lblPosts.Name = "lblPosts"
        Me.lblPosts.Size = New System.Drawing.Size(38, 13)
        Me.lblPosts.TabIndex = 2
        Me.lblPosts.Text = "Posts"
        Me.ToolTips.SetToolTip(Me.lblPosts, "Your total post count")
        '
        'cboExpPerk
        '
        Me.cboExpPerk.FormattingEnabled = True
        Me.cboExpPerk.Items.AddRange(New Object() {"None", "Organized Mind", "Disciplined Learner", "Thinking Cap", "Mentats", "Learning Chip", "Cybernetic Brain"})
        Me.cboExpPerk.Location = New System.Drawing.Point(86, 27)
        Me.cboExpPerk.Name = "cboExpPerk"
        Me.cboExpPerk.Size = New System.Drawing.Size(121, 21)
        Me.cboExpPerk.TabIndex = 3
        Me.ToolTips.SetToolTip(Me.cboExpPerk, "Your highest EXP Perk.")
        '
        'cboCreditPerk
        '
        Me.cboCreditPerk.FormattingEnabled = True
        Me.cboCreditPerk.Items.AddRange(New Object() {"None", "Penny Pincher", "Frugality", "Master Miser", "Stock Options", "Short Seller", "Golden Handshake"})
        Me.cboCreditPerk.Location = New System.Drawing.Point(86, 0)
        Me.cboCreditPerk.Name = "cboCreditPerk"
        Me.cboCreditPerk.Size = New System.Drawing.Size(121, 21)
        Me.cboCreditPerk.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.cboCreditPerk, "Your highest Credit Perk.")
        '
        'numSparkofLife
        '
        Me.numSparkofLife.Location = New System.Drawing.Point(141, 54)
        Me.numSparkofLife.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numSparkofLife.Name = "numSparkofLife"
        Me.numSparkofLife.Size = New System.Drawing.Size(52, 20)
        Me.numSparkofLife.TabIndex = 6
        Me.ToolTips.SetToolTip(Me.numSparkofLife, "The number of ability points you have in The Spark of Life")
        '
        'numAbsorb
        '
        Me.numAbsorb.Location = New System.Drawing.Point(42, 54)
        Me.numAbsorb.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numAbsorb.Name = "numAbsorb"
        Me.numAbsorb.Size = New System.Drawing.Size(57, 20)
        Me.numAbsorb.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numAbsorb, "The number of ability points you have in Absorb.")
        '
        'picSparkofLife
        '
        Me.picSparkofLife.Image = My.Resources.Resources.sparklife
        Me.picSparkofLife.Location = New System.Drawing.Point(105, 44)
        Me.picSparkofLife.Name = "picSparkofLife"
        Me.picSparkofLife.Size = New System.Drawing.Size(30, 32)
        Me.picSparkofLife.TabIndex = 4
        Me.picSparkofLife.TabStop = False
        Me.ToolTips.SetToolTip(Me.picSparkofLife, "The number of ability points you have in The Spark of Life")
        '
        'picAbsorb
        '
        Me.picAbsorb.Image = My.Resources.Resources.absorb
        Me.picAbsorb.Location = New System.Drawing.Point(6, 44)
        Me.picAbsorb.Name = "picAbsorb"
        Me.picAbsorb.Size = New System.Drawing.Size(30, 32)
        Me.picAbsorb.TabIndex = 3
        Me.picAbsorb.TabStop = False
        Me.ToolTips.SetToolTip(Me.picAbsorb, "The number of ability points you have in Absorb.")
        '
        'numExpPlus
        '
        Me.numExpPlus.Location = New System.Drawing.Point(42, 16)
        Me.numExpPlus.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numExpPlus.Name = "numExpPlus"
        Me.numExpPlus.Size = New System.Drawing.Size(57, 20)
        Me.numExpPlus.TabIndex = 0
        Me.ToolTips.SetToolTip(Me.numExpPlus, "The number of ability points you have in Experience Boost")
        '
        'picExpPlus
        '
        Me.picExpPlus.Image = My.Resources.Resources.expplus
        Me.picExpPlus.Location = New System.Drawing.Point(6, 6)
        Me.picExpPlus.Name = "picExpPlus"
        Me.picExpPlus.Size = New System.Drawing.Size(30, 32)
        Me.picExpPlus.TabIndex = 1
        Me.picExpPlus.TabStop = False
        Me.ToolTips.SetToolTip(Me.picExpPlus, "The number of ability points you have in Experience Boost")
        '
        'lblAvgPost
        '
        Me.lblAvgPost.AutoSize = True
        Me.lblAvgPost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvgPost.Location = New System.Drawing.Point(282, 18)
        Me.lblAvgPost.Name = "lblAvgPost"
        Me.lblAvgPost.Size = New System.Drawing.Size(62, 13)
        Me.lblAvgPost.TabIndex = 4
        Me.lblAvgPost.Text = "Avg. Post"
        Me.ToolTips.SetToolTip(Me.lblAvgPost, "The average number of posts you make a day on EH." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is an estimation o" & _
                "n your part and is used in calculating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your overall experience bo" & _
                "nus." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range: 0-100")
        '
        'numAvgPost
        '
        Me.numAvgPost.Location = New System.Drawing.Point(285, 38)
        Me.numAvgPost.Name = "numAvgPost"
        Me.numAvgPost.Size = New System.Drawing.Size(59, 20)
        Me.numAvgPost.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numAvgPost, "The average number of posts you make a day on EH." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is an estimation o" & _
                "n your part and is used in calculating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your overall experience bo" & _
                "nus." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Range: 0-100")
        '
        'numCleanup
        '
        Me.numCleanup.Location = New System.Drawing.Point(87, 79)
        Me.numCleanup.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numCleanup.Name = "numCleanup"
        Me.numCleanup.Size = New System.Drawing.Size(54, 20)
        Me.numCleanup.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numCleanup, "Select your toplist position. Input 0 if you are not in the top 25.")
        '
        'lblCleanup
        '
        Me.lblCleanup.AutoSize = True
        Me.lblCleanup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCleanup.Location = New System.Drawing.Point(84, 61)
        Me.lblCleanup.Name = "lblCleanup"
        Me.lblCleanup.Size = New System.Drawing.Size(53, 13)
        Me.lblCleanup.TabIndex = 22
        Me.lblCleanup.Text = "Cleanup"
        Me.ToolTips.SetToolTip(Me.lblCleanup, "Cleanup Toplist")
        '
        'lblEHTracker
        '
        Me.lblEHTracker.AutoSize = True
        Me.lblEHTracker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEHTracker.Location = New System.Drawing.Point(6, 61)
        Me.lblEHTracker.Name = "lblEHTracker"
        Me.lblEHTracker.Size = New System.Drawing.Size(72, 13)
        Me.lblEHTracker.TabIndex = 20
        Me.lblEHTracker.Text = "EH Tracker"
        Me.ToolTips.SetToolTip(Me.lblEHTracker, "EHTracker Toplist")
        '
        'numEHTracker
        '
        Me.numEHTracker.Location = New System.Drawing.Point(9, 79)
        Me.numEHTracker.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numEHTracker.Name = "numEHTracker"
        Me.numEHTracker.Size = New System.Drawing.Size(54, 20)
        Me.numEHTracker.TabIndex = 4
        Me.ToolTips.SetToolTip(Me.numEHTracker, "Select your toplist position. Input 0 if you are not in the top 25.")
        '
        'lblHath
        '
        Me.lblHath.AutoSize = True
        Me.lblHath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHath.Location = New System.Drawing.Point(246, 7)
        Me.lblHath.Name = "lblHath"
        Me.lblHath.Size = New System.Drawing.Size(37, 13)
        Me.lblHath.TabIndex = 18
        Me.lblHath.Text = "H@H"
        Me.ToolTips.SetToolTip(Me.lblHath, "Hentai@Home Toplist")
        '
        'lblUploader
        '
        Me.lblUploader.AutoSize = True
        Me.lblUploader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUploader.Location = New System.Drawing.Point(84, 7)
        Me.lblUploader.Name = "lblUploader"
        Me.lblUploader.Size = New System.Drawing.Size(58, 13)
        Me.lblUploader.TabIndex = 14
        Me.lblUploader.Text = "Uploader"
        Me.ToolTips.SetToolTip(Me.lblUploader, "Uploader Toplist")
        '
        'lblTagging
        '
        Me.lblTagging.AutoSize = True
        Me.lblTagging.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTagging.Location = New System.Drawing.Point(165, 7)
        Me.lblTagging.Name = "lblTagging"
        Me.lblTagging.Size = New System.Drawing.Size(53, 13)
        Me.lblTagging.TabIndex = 16
        Me.lblTagging.Text = "Tagging"
        Me.ToolTips.SetToolTip(Me.lblTagging, "Tagging and Rating Toplist")
        '
        'lblGallery
        '
        Me.lblGallery.AutoSize = True
        Me.lblGallery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGallery.Location = New System.Drawing.Point(6, 7)
        Me.lblGallery.Name = "lblGallery"
        Me.lblGallery.Size = New System.Drawing.Size(46, 13)
        Me.lblGallery.TabIndex = 12
        Me.lblGallery.Text = "Gallery"
        Me.ToolTips.SetToolTip(Me.lblGallery, "Gallery Toplist")
        '
        'numHath
        '
        Me.numHath.Location = New System.Drawing.Point(249, 25)
        Me.numHath.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numHath.Name = "numHath"
        Me.numHath.Size = New System.Drawing.Size(54, 20)
        Me.numHath.TabIndex = 3
        Me.ToolTips.SetToolTip(Me.numHath, "Select your toplist position. Input 0 if you are not in the top 25.")
        '
        'numUploader
        '
        Me.numUploader.Location = New System.Drawing.Point(87, 25)
        Me.numUploader.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numUploader.Name = "numUploader"
        Me.numUploader.Size = New System.Drawing.Size(54, 20)
        Me.numUploader.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.numUploader, "Select your toplist position. Input 0 if you are not in the top 25.")
        '
        'numTagging
        '
        Me.numTagging.Location = New System.Drawing.Point(168, 25)
        Me.numTagging.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numTagging.Name = "numTagging"
        Me.numTagging.Size = New System.Drawing.Size(54, 20)
        Me.numTagging.TabIndex = 2
        Me.ToolTips.SetToolTip(Me.numTagging, "Select your toplist position. Input 0 if you are not in the top 25.")
        '
        'numGallery
        '
        Me.numGallery.Location = New System.Drawing.Point(9, 25)
        Me.numGallery.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numGallery.Name = "numGallery"
        Me.numGallery.Size = New System.Drawing.Size(54, 20)
        Me.numGallery.TabIndex = 0
        Me.ToolTips.SetToolTip(Me.numGallery, "Select your toplist position. Input 0 if you are not in the top 25.")
        '
        'lblPowerTank
        '
        Me.lblPowerTank.AutoSize = True
        Me.lblPowerTank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerTank.Location = New System.Drawing.Point(6, 34)
        Me.lblPowerTank.Name = "lblPowerTank"
        Me.lblPowerTank.Size = New System.Drawing.Size(110, 13)
        Me.lblPowerTank.TabIndex = 6
        Me.lblPowerTank.Text = "Power Tank Level"
        Me.ToolTips.SetToolTip(Me.lblPowerTank, "Your level of Power Tank")
        '
        'numAdeptLearner
        '
        Me.numAdeptLearner.Location = New System.Drawing.Point(134, 6)
        Me.numAdeptLearner.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numAdeptLearner.Name = "numAdeptLearner"
        Me.numAdeptLearner.Size = New System.Drawing.Size(64, 20)
        Me.numAdeptLearner.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numAdeptLearner, "Your level of Adept Learner")
        '
        'lblAdept
        '
        Me.lblAdept.AutoSize = True
        Me.lblAdept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdept.Location = New System.Drawing.Point(6, 8)
        Me.lblAdept.Name = "lblAdept"
        Me.lblAdept.Size = New System.Drawing.Size(122, 13)
        Me.lblAdept.TabIndex = 4
        Me.lblAdept.Text = "Adept Learner Level"
        Me.ToolTips.SetToolTip(Me.lblAdept, "Your level of Adept Learner")
        '
        'picOCBoost
        '
        Me.picOCBoost.Image = My.Resources.Resources.oc
        Me.picOCBoost.Location = New System.Drawing.Point(387, 6)
        Me.picOCBoost.Name = "picOCBoost"
        Me.picOCBoost.Size = New System.Drawing.Size(30, 32)
        Me.picOCBoost.TabIndex = 27
        Me.picOCBoost.TabStop = False
        Me.ToolTips.SetToolTip(Me.picOCBoost, "The number of ability points you have in Overcharge Boost")
        '
        'picSPTank
        '
        Me.picSPTank.Image = My.Resources.Resources.sp
        Me.picSPTank.Location = New System.Drawing.Point(293, 6)
        Me.picSPTank.Name = "picSPTank"
        Me.picSPTank.Size = New System.Drawing.Size(30, 32)
        Me.picSPTank.TabIndex = 26
        Me.picSPTank.TabStop = False
        Me.ToolTips.SetToolTip(Me.picSPTank, "The number of ability points you have in Spirit Tank")
        '
        'picMPTank
        '
        Me.picMPTank.Image = My.Resources.Resources.mp
        Me.picMPTank.Location = New System.Drawing.Point(199, 6)
        Me.picMPTank.Name = "picMPTank"
        Me.picMPTank.Size = New System.Drawing.Size(30, 32)
        Me.picMPTank.TabIndex = 25
        Me.picMPTank.TabStop = False
        Me.ToolTips.SetToolTip(Me.picMPTank, "The number of ability points you have in Magic Tank")
        '
        'picHPTank
        '
        Me.picHPTank.Image = My.Resources.Resources.hp
        Me.picHPTank.Location = New System.Drawing.Point(105, 6)
        Me.picHPTank.Name = "picHPTank"
        Me.picHPTank.Size = New System.Drawing.Size(30, 32)
        Me.picHPTank.TabIndex = 24
        Me.picHPTank.TabStop = False
        Me.ToolTips.SetToolTip(Me.picHPTank, "The number of ability points you have in Health Tank")
        '
        'numShadowVeil
        '
        Me.numShadowVeil.Location = New System.Drawing.Point(329, 54)
        Me.numShadowVeil.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numShadowVeil.Name = "numShadowVeil"
        Me.numShadowVeil.Size = New System.Drawing.Size(52, 20)
        Me.numShadowVeil.TabIndex = 8
        Me.ToolTips.SetToolTip(Me.numShadowVeil, "The number of ability points you have in Shadow Veil")
        '
        'numHaste
        '
        Me.numHaste.Location = New System.Drawing.Point(235, 54)
        Me.numHaste.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numHaste.Name = "numHaste"
        Me.numHaste.Size = New System.Drawing.Size(52, 20)
        Me.numHaste.TabIndex = 7
        Me.ToolTips.SetToolTip(Me.numHaste, "Numer of ability points you have in Haste.")
        '
        'picShadowVeil
        '
        Me.picShadowVeil.Image = My.Resources.Resources.shadowveil
        Me.picShadowVeil.Location = New System.Drawing.Point(293, 44)
        Me.picShadowVeil.Name = "picShadowVeil"
        Me.picShadowVeil.Size = New System.Drawing.Size(30, 32)
        Me.picShadowVeil.TabIndex = 31
        Me.picShadowVeil.TabStop = False
        Me.ToolTips.SetToolTip(Me.picShadowVeil, "The number of ability points you have in Shadow Veil")
        '
        'picHaste
        '
        Me.picHaste.Image = My.Resources.Resources.haste
        Me.picHaste.Location = New System.Drawing.Point(199, 44)
        Me.picHaste.Name = "picHaste"
        Me.picHaste.Size = New System.Drawing.Size(30, 32)
        Me.picHaste.TabIndex = 30
        Me.picHaste.TabStop = False
        Me.ToolTips.SetToolTip(Me.picHaste, "The number of ability points you have in Haste")
        '
        'numPowerTank
        '
        Me.numPowerTank.Location = New System.Drawing.Point(134, 32)
        Me.numPowerTank.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numPowerTank.Name = "numPowerTank"
        Me.numPowerTank.Size = New System.Drawing.Size(64, 20)
        Me.numPowerTank.TabIndex = 7
        Me.ToolTips.SetToolTip(Me.numPowerTank, "Your level of Power Tank")
        '
        'lblExpPerk
        '
        Me.lblExpPerk.AutoSize = True
        Me.lblExpPerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpPerk.Location = New System.Drawing.Point(6, 30)
        Me.lblExpPerk.Name = "lblExpPerk"
        Me.lblExpPerk.Size = New System.Drawing.Size(65, 13)
        Me.lblExpPerk.TabIndex = 2
        Me.lblExpPerk.Text = "EXP Perk:"
        Me.ToolTips.SetToolTip(Me.lblExpPerk, "Your highest EXP Perk.")
        '
        'lblCreditPerk
        '
        Me.lblCreditPerk.AutoSize = True
        Me.lblCreditPerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditPerk.Location = New System.Drawing.Point(6, 3)
        Me.lblCreditPerk.Name = "lblCreditPerk"
        Me.lblCreditPerk.Size = New System.Drawing.Size(74, 13)
        Me.lblCreditPerk.TabIndex = 0
        Me.lblCreditPerk.Text = "Credit Perk:"
        Me.ToolTips.SetToolTip(Me.lblCreditPerk, "Your highest Credit Perk.")
        '
        'numReviewer
        '
        Me.numReviewer.Location = New System.Drawing.Point(168, 79)
        Me.numReviewer.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numReviewer.Name = "numReviewer"
        Me.numReviewer.Size = New System.Drawing.Size(54, 20)
        Me.numReviewer.TabIndex = 6
        Me.ToolTips.SetToolTip(Me.numReviewer, "Select your toplist position. Input 0 if you are not in the top 25.")
        '
        'lblReviewer
        '
        Me.lblReviewer.AutoSize = True
        Me.lblReviewer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReviewer.Location = New System.Drawing.Point(165, 61)
        Me.lblReviewer.Name = "lblReviewer"
        Me.lblReviewer.Size = New System.Drawing.Size(60, 13)
        Me.lblReviewer.TabIndex = 24
        Me.lblReviewer.Text = "Reviewer"
        Me.ToolTips.SetToolTip(Me.lblReviewer, "Reviewer Toplist")
        '
        'lblMiscPosting
        '
        Me.lblMiscPosting.AutoSize = True
        Me.lblMiscPosting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscPosting.Location = New System.Drawing.Point(6, 60)
        Me.lblMiscPosting.Name = "lblMiscPosting"
        Me.lblMiscPosting.Size = New System.Drawing.Size(79, 13)
        Me.lblMiscPosting.TabIndex = 8
        Me.lblMiscPosting.Text = "Misc Posting"
        Me.ToolTips.SetToolTip(Me.lblMiscPosting, "Your level of Power Tank")
        '
        'numMiscPosting
        '
        Me.numMiscPosting.Location = New System.Drawing.Point(134, 58)
        Me.numMiscPosting.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numMiscPosting.Name = "numMiscPosting"
        Me.numMiscPosting.Size = New System.Drawing.Size(64, 20)
        Me.numMiscPosting.TabIndex = 9
        Me.ToolTips.SetToolTip(Me.numMiscPosting, "Your level of Power Tank")
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(213, 258)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(50, 23)
        Me.btnClear.TabIndex = 5
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'grpProfile
        '
        Me.grpProfile.Controls.Add(Me.numAvgPost)
        Me.grpProfile.Controls.Add(Me.lblAvgPost)
        Me.grpProfile.Controls.Add(Me.numLevel)
        Me.grpProfile.Controls.Add(Me.lblLvl)
        Me.grpProfile.Controls.Add(Me.lblDateReg)
        Me.grpProfile.Controls.Add(Me.lblCP)
        Me.grpProfile.Controls.Add(Me.dateRegistered)
        Me.grpProfile.Controls.Add(Me.numPosts)
        Me.grpProfile.Controls.Add(Me.lblPosts)
        Me.grpProfile.Location = New System.Drawing.Point(12, 9)
        Me.grpProfile.Name = "grpProfile"
        Me.grpProfile.Size = New System.Drawing.Size(492, 94)
        Me.grpProfile.TabIndex = 0
        Me.grpProfile.TabStop = False
        Me.grpProfile.Text = "Your Profile"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(354, 258)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(435, 258)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'profileTabControl
        '
        Me.profileTabControl.Controls.Add(Me.tabAuras)
        Me.profileTabControl.Controls.Add(Me.tabStars)
        Me.profileTabControl.Controls.Add(Me.tabPerks)
        Me.profileTabControl.Controls.Add(Me.tabAwards)
        Me.profileTabControl.Controls.Add(Me.tabToplist)
        Me.profileTabControl.Controls.Add(Me.tabAbilities)
        Me.profileTabControl.Controls.Add(Me.tabTraining)
        Me.profileTabControl.Location = New System.Drawing.Point(12, 109)
        Me.profileTabControl.Name = "profileTabControl"
        Me.profileTabControl.SelectedIndex = 0
        Me.profileTabControl.Size = New System.Drawing.Size(496, 143)
        Me.profileTabControl.TabIndex = 1
        '
        'tabAuras
        '
        Me.tabAuras.Controls.Add(Me.picRed)
        Me.tabAuras.Controls.Add(Me.chkYellow)
        Me.tabAuras.Controls.Add(Me.chkGreen)
        Me.tabAuras.Controls.Add(Me.picRainbow)
        Me.tabAuras.Controls.Add(Me.chkIndigo)
        Me.tabAuras.Controls.Add(Me.picWhite)
        Me.tabAuras.Controls.Add(Me.chkViolet)
        Me.tabAuras.Controls.Add(Me.picBlack)
        Me.tabAuras.Controls.Add(Me.chkBlue)
        Me.tabAuras.Controls.Add(Me.picViolet)
        Me.tabAuras.Controls.Add(Me.chkBlack)
        Me.tabAuras.Controls.Add(Me.picBlue)
        Me.tabAuras.Controls.Add(Me.chkWhite)
        Me.tabAuras.Controls.Add(Me.chkRed)
        Me.tabAuras.Controls.Add(Me.picIndigo)
        Me.tabAuras.Controls.Add(Me.chkOrange)
        Me.tabAuras.Controls.Add(Me.picGreen)
        Me.tabAuras.Controls.Add(Me.chkRainbow)
        Me.tabAuras.Controls.Add(Me.picOrange)
        Me.tabAuras.Controls.Add(Me.picYellow)
        Me.tabAuras.Location = New System.Drawing.Point(4, 22)
        Me.tabAuras.Name = "tabAuras"
        Me.tabAuras.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAuras.Size = New System.Drawing.Size(488, 117)
        Me.tabAuras.TabIndex = 0
        Me.tabAuras.Text = "Auras"
        Me.tabAuras.UseVisualStyleBackColor = True
        '
        'picRed
        '
        Me.picRed.Image = My.Resources.Resources.element_Red
        Me.picRed.Location = New System.Drawing.Point(7, 6)
        Me.picRed.Name = "picRed"
        Me.picRed.Size = New System.Drawing.Size(25, 31)
        Me.picRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picRed.TabIndex = 15
        Me.picRed.TabStop = False
        '
        'chkYellow
        '
        Me.chkYellow.AutoSize = True
        Me.chkYellow.Location = New System.Drawing.Point(228, 6)
        Me.chkYellow.Name = "chkYellow"
        Me.chkYellow.Size = New System.Drawing.Size(57, 17)
        Me.chkYellow.TabIndex = 2
        Me.chkYellow.Text = "Yellow"
        Me.chkYellow.UseVisualStyleBackColor = True
        '
        'chkGreen
        '
        Me.chkGreen.AutoSize = True
        Me.chkGreen.Location = New System.Drawing.Point(324, 6)
        Me.chkGreen.Name = "chkGreen"
        Me.chkGreen.Size = New System.Drawing.Size(55, 17)
        Me.chkGreen.TabIndex = 3
        Me.chkGreen.Text = "Green"
        Me.chkGreen.UseVisualStyleBackColor = True
        '
        'picRainbow
        '
        Me.picRainbow.Image = My.Resources.Resources.element_Rainbow
        Me.picRainbow.Location = New System.Drawing.Point(385, 43)
        Me.picRainbow.Name = "picRainbow"
        Me.picRainbow.Size = New System.Drawing.Size(25, 31)
        Me.picRainbow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picRainbow.TabIndex = 34
        Me.picRainbow.TabStop = False
        '
        'chkIndigo
        '
        Me.chkIndigo.AutoSize = True
        Me.chkIndigo.Location = New System.Drawing.Point(38, 43)
        Me.chkIndigo.Name = "chkIndigo"
        Me.chkIndigo.Size = New System.Drawing.Size(55, 17)
        Me.chkIndigo.TabIndex = 5
        Me.chkIndigo.Text = "Indigo"
        Me.chkIndigo.UseVisualStyleBackColor = True
        '
        'picWhite
        '
        Me.picWhite.Image = My.Resources.Resources.element_White
        Me.picWhite.Location = New System.Drawing.Point(293, 43)
        Me.picWhite.Name = "picWhite"
        Me.picWhite.Size = New System.Drawing.Size(25, 31)
        Me.picWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picWhite.TabIndex = 33
        Me.picWhite.TabStop = False
        '
        'chkViolet
        '
        Me.chkViolet.AutoSize = True
        Me.chkViolet.Location = New System.Drawing.Point(130, 43)
        Me.chkViolet.Name = "chkViolet"
        Me.chkViolet.Size = New System.Drawing.Size(52, 17)
        Me.chkViolet.TabIndex = 6
        Me.chkViolet.Text = "Violet"
        Me.chkViolet.UseVisualStyleBackColor = True
        '
        'picBlack
        '
        Me.picBlack.Image = My.Resources.Resources.element_Black
        Me.picBlack.Location = New System.Drawing.Point(197, 43)
        Me.picBlack.Name = "picBlack"
        Me.picBlack.Size = New System.Drawing.Size(25, 31)
        Me.picBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBlack.TabIndex = 31
        Me.picBlack.TabStop = False
        '
        'chkBlue
        '
        Me.chkBlue.AutoSize = True
        Me.chkBlue.Location = New System.Drawing.Point(416, 6)
        Me.chkBlue.Name = "chkBlue"
        Me.chkBlue.Size = New System.Drawing.Size(47, 17)
        Me.chkBlue.TabIndex = 4
        Me.chkBlue.Text = "Blue"
        Me.chkBlue.UseVisualStyleBackColor = True
        '
        'picViolet
        '
        Me.picViolet.Image = My.Resources.Resources.element_Violet
        Me.picViolet.Location = New System.Drawing.Point(99, 43)
        Me.picViolet.Name = "picViolet"
        Me.picViolet.Size = New System.Drawing.Size(25, 31)
        Me.picViolet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picViolet.TabIndex = 29
        Me.picViolet.TabStop = False
        '
        'chkBlack
        '
        Me.chkBlack.AutoSize = True
        Me.chkBlack.Location = New System.Drawing.Point(228, 43)
        Me.chkBlack.Name = "chkBlack"
        Me.chkBlack.Size = New System.Drawing.Size(53, 17)
        Me.chkBlack.TabIndex = 7
        Me.chkBlack.Text = "Black"
        Me.chkBlack.UseVisualStyleBackColor = True
        '
        'picBlue
        '
        Me.picBlue.Image = My.Resources.Resources.element_Blue
        Me.picBlue.Location = New System.Drawing.Point(385, 6)
        Me.picBlue.Name = "picBlue"
        Me.picBlue.Size = New System.Drawing.Size(25, 31)
        Me.picBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBlue.TabIndex = 25
        Me.picBlue.TabStop = False
        '
        'chkWhite
        '
        Me.chkWhite.AutoSize = True
        Me.chkWhite.Location = New System.Drawing.Point(324, 43)
        Me.chkWhite.Name = "chkWhite"
        Me.chkWhite.Size = New System.Drawing.Size(54, 17)
        Me.chkWhite.TabIndex = 8
        Me.chkWhite.Text = "White"
        Me.chkWhite.UseVisualStyleBackColor = True
        '
        'chkRed
        '
        Me.chkRed.AutoSize = True
        Me.chkRed.Location = New System.Drawing.Point(38, 6)
        Me.chkRed.Name = "chkRed"
        Me.chkRed.Size = New System.Drawing.Size(46, 17)
        Me.chkRed.TabIndex = 0
        Me.chkRed.Text = "Red"
        Me.chkRed.UseVisualStyleBackColor = True
        '
        'picIndigo
        '
        Me.picIndigo.Image = My.Resources.Resources.element_Indigo
        Me.picIndigo.Location = New System.Drawing.Point(7, 43)
        Me.picIndigo.Name = "picIndigo"
        Me.picIndigo.Size = New System.Drawing.Size(25, 31)
        Me.picIndigo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIndigo.TabIndex = 24
        Me.picIndigo.TabStop = False
        '
        'chkOrange
        '
        Me.chkOrange.AutoSize = True
        Me.chkOrange.Location = New System.Drawing.Point(130, 6)
        Me.chkOrange.Name = "chkOrange"
        Me.chkOrange.Size = New System.Drawing.Size(61, 17)
        Me.chkOrange.TabIndex = 1
        Me.chkOrange.Text = "Orange"
        Me.chkOrange.UseVisualStyleBackColor = True
        '
        'picGreen
        '
        Me.picGreen.Image = My.Resources.Resources.element_Green
        Me.picGreen.Location = New System.Drawing.Point(293, 6)
        Me.picGreen.Name = "picGreen"
        Me.picGreen.Size = New System.Drawing.Size(25, 31)
        Me.picGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGreen.TabIndex = 22
        Me.picGreen.TabStop = False
        '
        'chkRainbow
        '
        Me.chkRainbow.AutoSize = True
        Me.chkRainbow.Location = New System.Drawing.Point(416, 43)
        Me.chkRainbow.Name = "chkRainbow"
        Me.chkRainbow.Size = New System.Drawing.Size(68, 17)
        Me.chkRainbow.TabIndex = 9
        Me.chkRainbow.Text = "Rainbow"
        Me.chkRainbow.UseVisualStyleBackColor = True
        '
        'picOrange
        '
        Me.picOrange.Image = My.Resources.Resources.element_Orange
        Me.picOrange.Location = New System.Drawing.Point(99, 6)
        Me.picOrange.Name = "picOrange"
        Me.picOrange.Size = New System.Drawing.Size(25, 31)
        Me.picOrange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picOrange.TabIndex = 17
        Me.picOrange.TabStop = False
        '
        'picYellow
        '
        Me.picYellow.Image = My.Resources.Resources.element_Yellow
        Me.picYellow.Location = New System.Drawing.Point(197, 6)
        Me.picYellow.Name = "picYellow"
        Me.picYellow.Size = New System.Drawing.Size(25, 31)
        Me.picYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picYellow.TabIndex = 20
        Me.picYellow.TabStop = False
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
        Me.tabStars.Size = New System.Drawing.Size(488, 117)
        Me.tabStars.TabIndex = 4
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
        Me.picSilver.TabIndex = 63
        Me.picSilver.TabStop = False
        '
        'picBronze
        '
        Me.picBronze.Image = My.Resources.Resources.element_Bronze
        Me.picBronze.Location = New System.Drawing.Point(5, 7)
        Me.picBronze.Name = "picBronze"
        Me.picBronze.Size = New System.Drawing.Size(25, 31)
        Me.picBronze.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBronze.TabIndex = 62
        Me.picBronze.TabStop = False
        '
        'chkSilver
        '
        Me.chkSilver.AutoSize = True
        Me.chkSilver.Location = New System.Drawing.Point(164, 7)
        Me.chkSilver.Name = "chkSilver"
        Me.chkSilver.Size = New System.Drawing.Size(52, 17)
        Me.chkSilver.TabIndex = 61
        Me.chkSilver.Text = "Silver"
        Me.chkSilver.UseVisualStyleBackColor = True
        '
        'chkBronze
        '
        Me.chkBronze.AutoSize = True
        Me.chkBronze.Location = New System.Drawing.Point(36, 7)
        Me.chkBronze.Name = "chkBronze"
        Me.chkBronze.Size = New System.Drawing.Size(59, 17)
        Me.chkBronze.TabIndex = 60
        Me.chkBronze.Text = "Bronze"
        Me.chkBronze.UseVisualStyleBackColor = True
        '
        'chkTriStar
        '
        Me.chkTriStar.AutoSize = True
        Me.chkTriStar.Location = New System.Drawing.Point(395, 7)
        Me.chkTriStar.Name = "chkTriStar"
        Me.chkTriStar.Size = New System.Drawing.Size(38, 17)
        Me.chkTriStar.TabIndex = 55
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
        Me.picTriStar.TabIndex = 59
        Me.picTriStar.TabStop = False
        '
        'chkQuint
        '
        Me.chkQuint.AutoSize = True
        Me.chkQuint.Location = New System.Drawing.Point(36, 50)
        Me.chkQuint.Name = "chkQuint"
        Me.chkQuint.Size = New System.Drawing.Size(51, 17)
        Me.chkQuint.TabIndex = 56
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
        Me.picQuintStar.TabIndex = 58
        Me.picQuintStar.TabStop = False
        '
        'picGold
        '
        Me.picGold.Image = My.Resources.Resources.element_Gold
        Me.picGold.Location = New System.Drawing.Point(251, 7)
        Me.picGold.Name = "picGold"
        Me.picGold.Size = New System.Drawing.Size(25, 31)
        Me.picGold.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGold.TabIndex = 57
        Me.picGold.TabStop = False
        '
        'chkGold
        '
        Me.chkGold.AutoSize = True
        Me.chkGold.Location = New System.Drawing.Point(281, 7)
        Me.chkGold.Name = "chkGold"
        Me.chkGold.Size = New System.Drawing.Size(48, 17)
        Me.chkGold.TabIndex = 54
        Me.chkGold.Text = "Gold"
        Me.chkGold.UseVisualStyleBackColor = True
        '
        'chkCatgirl
        '
        Me.chkCatgirl.AutoSize = True
        Me.chkCatgirl.Location = New System.Drawing.Point(407, 50)
        Me.chkCatgirl.Name = "chkCatgirl"
        Me.chkCatgirl.Size = New System.Drawing.Size(55, 17)
        Me.chkCatgirl.TabIndex = 52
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
        Me.picCatgirl.TabIndex = 53
        Me.picCatgirl.TabStop = False
        '
        'picSeptua
        '
        Me.picSeptua.Image = My.Resources.Resources.septuastar
        Me.picSeptua.Location = New System.Drawing.Point(120, 50)
        Me.picSeptua.Name = "picSeptua"
        Me.picSeptua.Size = New System.Drawing.Size(55, 25)
        Me.picSeptua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSeptua.TabIndex = 51
        Me.picSeptua.TabStop = False
        '
        'chkSeptua
        '
        Me.chkSeptua.AutoSize = True
        Me.chkSeptua.Location = New System.Drawing.Point(181, 50)
        Me.chkSeptua.Name = "chkSeptua"
        Me.chkSeptua.Size = New System.Drawing.Size(60, 17)
        Me.chkSeptua.TabIndex = 50
        Me.chkSeptua.Text = "Septua"
        Me.chkSeptua.UseVisualStyleBackColor = True
        '
        'tabPerks
        '
        Me.tabPerks.Controls.Add(Me.lblExpPerk)
        Me.tabPerks.Controls.Add(Me.cboExpPerk)
        Me.tabPerks.Controls.Add(Me.lblCreditPerk)
        Me.tabPerks.Controls.Add(Me.cboCreditPerk)
        Me.tabPerks.Location = New System.Drawing.Point(4, 22)
        Me.tabPerks.Name = "tabPerks"
        Me.tabPerks.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPerks.Size = New System.Drawing.Size(488, 117)
        Me.tabPerks.TabIndex = 1
        Me.tabPerks.Text = "Perks"
        Me.tabPerks.UseVisualStyleBackColor = True
        '
        'tabAwards
        '
        Me.tabAwards.Controls.Add(Me.chkSnowflakeEsteem)
        Me.tabAwards.Controls.Add(Me.chkSnowflakePride)
        Me.tabAwards.Controls.Add(Me.chkSnowflakeHand)
        Me.tabAwards.Controls.Add(Me.picSnowflakeEsteem)
        Me.tabAwards.Controls.Add(Me.picSnowflakePride)
        Me.tabAwards.Controls.Add(Me.picSnowflakeHand)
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
        Me.tabAwards.Size = New System.Drawing.Size(488, 117)
        Me.tabAwards.TabIndex = 2
        Me.tabAwards.Text = "Awards"
        Me.tabAwards.UseVisualStyleBackColor = True
        '
        'chkSnowflakeEsteem
        '
        Me.chkSnowflakeEsteem.AutoSize = True
        Me.chkSnowflakeEsteem.Location = New System.Drawing.Point(282, 85)
        Me.chkSnowflakeEsteem.Name = "chkSnowflakeEsteem"
        Me.chkSnowflakeEsteem.Size = New System.Drawing.Size(61, 17)
        Me.chkSnowflakeEsteem.TabIndex = 53
        Me.chkSnowflakeEsteem.Text = "Esteem"
        Me.chkSnowflakeEsteem.UseVisualStyleBackColor = True
        '
        'chkSnowflakePride
        '
        Me.chkSnowflakePride.AutoSize = True
        Me.chkSnowflakePride.Location = New System.Drawing.Point(164, 85)
        Me.chkSnowflakePride.Name = "chkSnowflakePride"
        Me.chkSnowflakePride.Size = New System.Drawing.Size(50, 17)
        Me.chkSnowflakePride.TabIndex = 52
        Me.chkSnowflakePride.Text = "Pride"
        Me.chkSnowflakePride.UseVisualStyleBackColor = True
        '
        'chkSnowflakeHand
        '
        Me.chkSnowflakeHand.AutoSize = True
        Me.chkSnowflakeHand.Location = New System.Drawing.Point(36, 85)
        Me.chkSnowflakeHand.Name = "chkSnowflakeHand"
        Me.chkSnowflakeHand.Size = New System.Drawing.Size(52, 17)
        Me.chkSnowflakeHand.TabIndex = 51
        Me.chkSnowflakeHand.Text = "Hand"
        Me.chkSnowflakeHand.UseVisualStyleBackColor = True
        '
        'picSnowflakeEsteem
        '
        Me.picSnowflakeEsteem.Image = My.Resources.Resources.Snowflake_Esteem
        Me.picSnowflakeEsteem.Location = New System.Drawing.Point(251, 85)
        Me.picSnowflakeEsteem.Name = "picSnowflakeEsteem"
        Me.picSnowflakeEsteem.Size = New System.Drawing.Size(25, 25)
        Me.picSnowflakeEsteem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSnowflakeEsteem.TabIndex = 50
        Me.picSnowflakeEsteem.TabStop = False
        '
        'picSnowflakePride
        '
        Me.picSnowflakePride.Image = My.Resources.Resources.Snowflake_Pride
        Me.picSnowflakePride.Location = New System.Drawing.Point(133, 85)
        Me.picSnowflakePride.Name = "picSnowflakePride"
        Me.picSnowflakePride.Size = New System.Drawing.Size(25, 25)
        Me.picSnowflakePride.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSnowflakePride.TabIndex = 49
        Me.picSnowflakePride.TabStop = False
        '
        'picSnowflakeHand
        '
        Me.picSnowflakeHand.Image = My.Resources.Resources.Snowflake_Hand
        Me.picSnowflakeHand.Location = New System.Drawing.Point(5, 85)
        Me.picSnowflakeHand.Name = "picSnowflakeHand"
        Me.picSnowflakeHand.Size = New System.Drawing.Size(25, 25)
        Me.picSnowflakeHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSnowflakeHand.TabIndex = 48
        Me.picSnowflakeHand.TabStop = False
        '
        'chkPurpleCrystal
        '
        Me.chkPurpleCrystal.AutoSize = True
        Me.chkPurpleCrystal.Location = New System.Drawing.Point(282, 46)
        Me.chkPurpleCrystal.Name = "chkPurpleCrystal"
        Me.chkPurpleCrystal.Size = New System.Drawing.Size(56, 17)
        Me.chkPurpleCrystal.TabIndex = 47
        Me.chkPurpleCrystal.Text = "Purple"
        Me.chkPurpleCrystal.UseVisualStyleBackColor = True
        '
        'chkBlueCrystal
        '
        Me.chkBlueCrystal.AutoSize = True
        Me.chkBlueCrystal.Location = New System.Drawing.Point(164, 46)
        Me.chkBlueCrystal.Name = "chkBlueCrystal"
        Me.chkBlueCrystal.Size = New System.Drawing.Size(47, 17)
        Me.chkBlueCrystal.TabIndex = 46
        Me.chkBlueCrystal.Text = "Blue"
        Me.chkBlueCrystal.UseVisualStyleBackColor = True
        '
        'chkYellowCrystal
        '
        Me.chkYellowCrystal.AutoSize = True
        Me.chkYellowCrystal.Location = New System.Drawing.Point(36, 46)
        Me.chkYellowCrystal.Name = "chkYellowCrystal"
        Me.chkYellowCrystal.Size = New System.Drawing.Size(57, 17)
        Me.chkYellowCrystal.TabIndex = 45
        Me.chkYellowCrystal.Text = "Yellow"
        Me.chkYellowCrystal.UseVisualStyleBackColor = True
        '
        'picPurpleCrystal
        '
        Me.picPurpleCrystal.Image = My.Resources.Resources.gemstone_purple
        Me.picPurpleCrystal.Location = New System.Drawing.Point(251, 46)
        Me.picPurpleCrystal.Name = "picPurpleCrystal"
        Me.picPurpleCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picPurpleCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPurpleCrystal.TabIndex = 44
        Me.picPurpleCrystal.TabStop = False
        '
        'picBlueCrystal
        '
        Me.picBlueCrystal.Image = My.Resources.Resources.gemstone_blue
        Me.picBlueCrystal.Location = New System.Drawing.Point(133, 46)
        Me.picBlueCrystal.Name = "picBlueCrystal"
        Me.picBlueCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picBlueCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBlueCrystal.TabIndex = 43
        Me.picBlueCrystal.TabStop = False
        '
        'picYellowCrystal
        '
        Me.picYellowCrystal.Image = My.Resources.Resources.gemstone_yellow
        Me.picYellowCrystal.Location = New System.Drawing.Point(5, 46)
        Me.picYellowCrystal.Name = "picYellowCrystal"
        Me.picYellowCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picYellowCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picYellowCrystal.TabIndex = 42
        Me.picYellowCrystal.TabStop = False
        '
        'chkGoldenAt
        '
        Me.chkGoldenAt.AutoSize = True
        Me.chkGoldenAt.Location = New System.Drawing.Point(395, 7)
        Me.chkGoldenAt.Name = "chkGoldenAt"
        Me.chkGoldenAt.Size = New System.Drawing.Size(73, 17)
        Me.chkGoldenAt.TabIndex = 41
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
        Me.picGoldenAt.TabIndex = 40
        Me.picGoldenAt.TabStop = False
        '
        'picCookie
        '
        Me.picCookie.Image = My.Resources.Resources.cookie
        Me.picCookie.Location = New System.Drawing.Point(5, 7)
        Me.picCookie.Name = "picCookie"
        Me.picCookie.Size = New System.Drawing.Size(25, 25)
        Me.picCookie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCookie.TabIndex = 37
        Me.picCookie.TabStop = False
        '
        'picTwin
        '
        Me.picTwin.Image = My.Resources.Resources.tjewel
        Me.picTwin.Location = New System.Drawing.Point(133, 7)
        Me.picTwin.Name = "picTwin"
        Me.picTwin.Size = New System.Drawing.Size(25, 25)
        Me.picTwin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTwin.TabIndex = 38
        Me.picTwin.TabStop = False
        '
        'picDull
        '
        Me.picDull.Image = My.Resources.Resources.dgem
        Me.picDull.Location = New System.Drawing.Point(251, 7)
        Me.picDull.Name = "picDull"
        Me.picDull.Size = New System.Drawing.Size(25, 25)
        Me.picDull.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDull.TabIndex = 39
        Me.picDull.TabStop = False
        '
        'chkCookie
        '
        Me.chkCookie.AutoSize = True
        Me.chkCookie.Location = New System.Drawing.Point(36, 7)
        Me.chkCookie.Name = "chkCookie"
        Me.chkCookie.Size = New System.Drawing.Size(59, 17)
        Me.chkCookie.TabIndex = 34
        Me.chkCookie.Text = "Cookie"
        Me.chkCookie.UseVisualStyleBackColor = True
        '
        'chkTwin
        '
        Me.chkTwin.AutoSize = True
        Me.chkTwin.Location = New System.Drawing.Point(164, 7)
        Me.chkTwin.Name = "chkTwin"
        Me.chkTwin.Size = New System.Drawing.Size(49, 17)
        Me.chkTwin.TabIndex = 35
        Me.chkTwin.Text = "Twin"
        Me.chkTwin.UseVisualStyleBackColor = True
        '
        'chkDull
        '
        Me.chkDull.AutoSize = True
        Me.chkDull.Location = New System.Drawing.Point(282, 7)
        Me.chkDull.Name = "chkDull"
        Me.chkDull.Size = New System.Drawing.Size(44, 17)
        Me.chkDull.TabIndex = 36
        Me.chkDull.Text = "Dull"
        Me.chkDull.UseVisualStyleBackColor = True
        '
        'tabToplist
        '
        Me.tabToplist.Controls.Add(Me.numReviewer)
        Me.tabToplist.Controls.Add(Me.lblReviewer)
        Me.tabToplist.Controls.Add(Me.numCleanup)
        Me.tabToplist.Controls.Add(Me.lblCleanup)
        Me.tabToplist.Controls.Add(Me.lblEHTracker)
        Me.tabToplist.Controls.Add(Me.numEHTracker)
        Me.tabToplist.Controls.Add(Me.lblHath)
        Me.tabToplist.Controls.Add(Me.lblUploader)
        Me.tabToplist.Controls.Add(Me.lblTagging)
        Me.tabToplist.Controls.Add(Me.lblGallery)
        Me.tabToplist.Controls.Add(Me.numHath)
        Me.tabToplist.Controls.Add(Me.numUploader)
        Me.tabToplist.Controls.Add(Me.numTagging)
        Me.tabToplist.Controls.Add(Me.numGallery)
        Me.tabToplist.Location = New System.Drawing.Point(4, 22)
        Me.tabToplist.Name = "tabToplist"
        Me.tabToplist.Padding = New System.Windows.Forms.Padding(3)
        Me.tabToplist.Size = New System.Drawing.Size(488, 117)
        Me.tabToplist.TabIndex = 7
        Me.tabToplist.Text = "Toplists"
        Me.tabToplist.UseVisualStyleBackColor = True
        '
        'tabAbilities
        '
        Me.tabAbilities.Controls.Add(Me.numSpiritShield)
        Me.tabAbilities.Controls.Add(Me.picSpiritShield)
        Me.tabAbilities.Controls.Add(Me.numShadowVeil)
        Me.tabAbilities.Controls.Add(Me.numHaste)
        Me.tabAbilities.Controls.Add(Me.picShadowVeil)
        Me.tabAbilities.Controls.Add(Me.picHaste)
        Me.tabAbilities.Controls.Add(Me.picOCBoost)
        Me.tabAbilities.Controls.Add(Me.picSPTank)
        Me.tabAbilities.Controls.Add(Me.picMPTank)
        Me.tabAbilities.Controls.Add(Me.picHPTank)
        Me.tabAbilities.Controls.Add(Me.numOCTank)
        Me.tabAbilities.Controls.Add(Me.numMPTank)
        Me.tabAbilities.Controls.Add(Me.numSPTank)
        Me.tabAbilities.Controls.Add(Me.numHPTank)
        Me.tabAbilities.Controls.Add(Me.numSparkofLife)
        Me.tabAbilities.Controls.Add(Me.numAbsorb)
        Me.tabAbilities.Controls.Add(Me.picSparkofLife)
        Me.tabAbilities.Controls.Add(Me.picAbsorb)
        Me.tabAbilities.Controls.Add(Me.numExpPlus)
        Me.tabAbilities.Controls.Add(Me.picExpPlus)
        Me.tabAbilities.Location = New System.Drawing.Point(4, 22)
        Me.tabAbilities.Name = "tabAbilities"
        Me.tabAbilities.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAbilities.Size = New System.Drawing.Size(488, 117)
        Me.tabAbilities.TabIndex = 5
        Me.tabAbilities.Text = "Abilities"
        Me.tabAbilities.UseVisualStyleBackColor = True
        '
        'numOCTank
        '
        Me.numOCTank.Location = New System.Drawing.Point(423, 16)
        Me.numOCTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numOCTank.Name = "numOCTank"
        Me.numOCTank.Size = New System.Drawing.Size(52, 20)
        Me.numOCTank.TabIndex = 4
        '
        'numMPTank
        '
        Me.numMPTank.Location = New System.Drawing.Point(235, 16)
        Me.numMPTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numMPTank.Name = "numMPTank"
        Me.numMPTank.Size = New System.Drawing.Size(52, 20)
        Me.numMPTank.TabIndex = 2
        '
        'numSPTank
        '
        Me.numSPTank.Location = New System.Drawing.Point(329, 16)
        Me.numSPTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numSPTank.Name = "numSPTank"
        Me.numSPTank.Size = New System.Drawing.Size(52, 20)
        Me.numSPTank.TabIndex = 3
        '
        'numHPTank
        '
        Me.numHPTank.Location = New System.Drawing.Point(141, 16)
        Me.numHPTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numHPTank.Name = "numHPTank"
        Me.numHPTank.Size = New System.Drawing.Size(52, 20)
        Me.numHPTank.TabIndex = 1
        '
        'tabTraining
        '
        Me.tabTraining.Controls.Add(Me.lblMiscPosting)
        Me.tabTraining.Controls.Add(Me.numMiscPosting)
        Me.tabTraining.Controls.Add(Me.lblPowerTank)
        Me.tabTraining.Controls.Add(Me.numPowerTank)
        Me.tabTraining.Controls.Add(Me.numAdeptLearner)
        Me.tabTraining.Controls.Add(Me.lblAdept)
        Me.tabTraining.Location = New System.Drawing.Point(4, 22)
        Me.tabTraining.Name = "tabTraining"
        Me.tabTraining.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTraining.Size = New System.Drawing.Size(488, 117)
        Me.tabTraining.TabIndex = 8
        Me.tabTraining.Text = "Training"
        Me.tabTraining.UseVisualStyleBackColor = True
        '
        'numSpiritShield
        '
        Me.numSpiritShield.Location = New System.Drawing.Point(423, 54)
        Me.numSpiritShield.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numSpiritShield.Name = "numSpiritShield"
        Me.numSpiritShield.Size = New System.Drawing.Size(52, 20)
        Me.numSpiritShield.TabIndex = 32
        Me.numSpiritShield.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTips.SetToolTip(Me.numSpiritShield, "The number of ability points you have in Shadow Viel")
        '
        'picSpiritShield
        '
        Me.picSpiritShield.Image = My.Resources.Resources.SpiritShield
        Me.picSpiritShield.Location = New System.Drawing.Point(387, 44)
        Me.picSpiritShield.Name = "picSpiritShield"
        Me.picSpiritShield.Size = New System.Drawing.Size(30, 32)
        Me.picSpiritShield.TabIndex = 33
        Me.picSpiritShield.TabStop = False
        Me.ToolTips.SetToolTip(Me.picSpiritShield, "The number of ability points you have in Shadow Veil")
        '
        'frmProfile
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(522, 291)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.chkLock)
        Me.Controls.Add(Me.grpProfile)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.profileTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profile Settings"
        CType(Me.numLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSparkofLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAbsorb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSparkofLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAbsorb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExpPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAvgPost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCleanup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEHTracker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUploader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTagging, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGallery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAdeptLearner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOCBoost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSPTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMPTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHPTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numShadowVeil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHaste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picShadowVeil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHaste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPowerTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numReviewer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMiscPosting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProfile.ResumeLayout(False)
        Me.grpProfile.PerformLayout()
        Me.profileTabControl.ResumeLayout(False)
        Me.tabAuras.ResumeLayout(False)
        Me.tabAuras.PerformLayout()
        CType(Me.picRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRainbow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picViolet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIndigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOrange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYellow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStars.ResumeLayout(False)
        Me.tabStars.PerformLayout()
        CType(Me.picSilver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBronze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTriStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuintStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCatgirl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSeptua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPerks.ResumeLayout(False)
        Me.tabPerks.PerformLayout()
        Me.tabAwards.ResumeLayout(False)
        Me.tabAwards.PerformLayout()
        CType(Me.picSnowflakeEsteem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSnowflakePride, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSnowflakeHand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPurpleCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlueCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYellowCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGoldenAt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCookie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDull, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabToplist.ResumeLayout(False)
        Me.tabToplist.PerformLayout()
        Me.tabAbilities.ResumeLayout(False)
        CType(Me.numOCTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMPTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSPTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHPTank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTraining.ResumeLayout(False)
        Me.tabTraining.PerformLayout()
        CType(Me.numSpiritShield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpiritShield, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
