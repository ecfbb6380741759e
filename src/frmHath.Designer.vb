Partial Public Class frmHath
    Inherits Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHath))
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkTagFlagging2 = New System.Windows.Forms.CheckBox()
        Me.chkTagFlagging3 = New System.Windows.Forms.CheckBox()
        Me.chkTagFlagging1 = New System.Windows.Forms.CheckBox()
        Me.chkMorePages = New System.Windows.Forms.CheckBox()
        Me.chkLotsPages = New System.Windows.Forms.CheckBox()
        Me.chkThumbsUp = New System.Windows.Forms.CheckBox()
        Me.chkTooManyPages = New System.Windows.Forms.CheckBox()
        Me.chkBigPicture = New System.Windows.Forms.CheckBox()
        Me.chkStrongLove = New System.Windows.Forms.CheckBox()
        Me.chkStrongerLove = New System.Windows.Forms.CheckBox()
        Me.chkStrongestLove = New System.Windows.Forms.CheckBox()
        Me.chkAdsBeGone = New System.Windows.Forms.CheckBox()
        Me.chkPageEn7 = New System.Windows.Forms.CheckBox()
        Me.chkPageEn6 = New System.Windows.Forms.CheckBox()
        Me.chkPageEn5 = New System.Windows.Forms.CheckBox()
        Me.chkPageEn4 = New System.Windows.Forms.CheckBox()
        Me.chkPageEn3 = New System.Windows.Forms.CheckBox()
        Me.chkPageEn2 = New System.Windows.Forms.CheckBox()
        Me.chkPageEn1 = New System.Windows.Forms.CheckBox()
        Me.chkAllThumbs = New System.Windows.Forms.CheckBox()
        Me.chkWhiteAura = New System.Windows.Forms.CheckBox()
        Me.chkBlackAura = New System.Windows.Forms.CheckBox()
        Me.chkRainbow = New System.Windows.Forms.CheckBox()
        Me.chkQuick = New System.Windows.Forms.CheckBox()
        Me.chkStockOptions = New System.Windows.Forms.CheckBox()
        Me.chkMasterMiser = New System.Windows.Forms.CheckBox()
        Me.chkFrugality = New System.Windows.Forms.CheckBox()
        Me.chkShortSeller = New System.Windows.Forms.CheckBox()
        Me.chkGoldenHandshake = New System.Windows.Forms.CheckBox()
        Me.chkCyberBrain = New System.Windows.Forms.CheckBox()
        Me.chkLearningChip = New System.Windows.Forms.CheckBox()
        Me.chkMentats = New System.Windows.Forms.CheckBox()
        Me.chkPennyPincher = New System.Windows.Forms.CheckBox()
        Me.chkThinkingCap = New System.Windows.Forms.CheckBox()
        Me.chkDisciplined = New System.Windows.Forms.CheckBox()
        Me.chkOrganizedMind = New System.Windows.Forms.CheckBox()
        Me.chkAttunedGrace = New System.Windows.Forms.CheckBox()
        Me.chkDaemon = New System.Windows.Forms.CheckBox()
        Me.chkInnateA4 = New System.Windows.Forms.CheckBox()
        Me.chkInnateA3 = New System.Windows.Forms.CheckBox()
        Me.chkInnateA2 = New System.Windows.Forms.CheckBox()
        Me.chkInnateA1 = New System.Windows.Forms.CheckBox()
        Me.chkNirvana = New System.Windows.Forms.CheckBox()
        Me.chkFreedSpirit = New System.Windows.Forms.CheckBox()
        Me.chkMeditation = New System.Windows.Forms.CheckBox()
        Me.chkStoism = New System.Windows.Forms.CheckBox()
        Me.chkAttunedKnowledge = New System.Windows.Forms.CheckBox()
        Me.chkFreeDust = New System.Windows.Forms.CheckBox()
        Me.chkGoldenCompasses = New System.Windows.Forms.CheckBox()
        Me.chkParadiseLost = New System.Windows.Forms.CheckBox()
        Me.numCustom = New System.Windows.Forms.NumericUpDown()
        Me.txtRateAdopt = New System.Windows.Forms.TextBox()
        Me.numSlots = New System.Windows.Forms.NumericUpDown()
        Me.lblRateAdopt = New System.Windows.Forms.Label()
        Me.lblNumSlots = New System.Windows.Forms.Label()
        Me.lblHours2 = New System.Windows.Forms.Label()
        Me.numHours2 = New System.Windows.Forms.NumericUpDown()
        Me.txtRate2 = New System.Windows.Forms.TextBox()
        Me.numSpeed2 = New System.Windows.Forms.NumericUpDown()
        Me.lblRate2 = New System.Windows.Forms.Label()
        Me.lblSpeed2 = New System.Windows.Forms.Label()
        Me.lblHours3 = New System.Windows.Forms.Label()
        Me.numHours3 = New System.Windows.Forms.NumericUpDown()
        Me.txtRate3 = New System.Windows.Forms.TextBox()
        Me.numSpeed3 = New System.Windows.Forms.NumericUpDown()
        Me.lblRate3 = New System.Windows.Forms.Label()
        Me.lblSpeed3 = New System.Windows.Forms.Label()
        Me.lblHours1 = New System.Windows.Forms.Label()
        Me.numHours1 = New System.Windows.Forms.NumericUpDown()
        Me.txtRate1 = New System.Windows.Forms.TextBox()
        Me.numSpeed1 = New System.Windows.Forms.NumericUpDown()
        Me.lblRate1 = New System.Windows.Forms.Label()
        Me.lblSpeed1 = New System.Windows.Forms.Label()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.txtTotalRate = New System.Windows.Forms.TextBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblRate = New System.Windows.Forms.Label()
        Me.chkTagFlagging4 = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPerks1 = New System.Windows.Forms.TabPage()
        Me.lblPerksDescription = New System.Windows.Forms.Label()
        Me.tabPerks2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabPerks3 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tabPerks4 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabPerks5 = New System.Windows.Forms.TabPage()
        Me.lblCustom = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tabStars = New System.Windows.Forms.TabPage()
        Me.chkCatgirl = New System.Windows.Forms.CheckBox()
        Me.picCatgirl = New System.Windows.Forms.PictureBox()
        Me.picSeptua = New System.Windows.Forms.PictureBox()
        Me.chkSeptua = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkTriStar = New System.Windows.Forms.CheckBox()
        Me.picTriStar = New System.Windows.Forms.PictureBox()
        Me.chkQuint = New System.Windows.Forms.CheckBox()
        Me.picQuintStar = New System.Windows.Forms.PictureBox()
        Me.picGold = New System.Windows.Forms.PictureBox()
        Me.chkGold = New System.Windows.Forms.CheckBox()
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
        Me.lblAwardDescription = New System.Windows.Forms.Label()
        Me.picTwin = New System.Windows.Forms.PictureBox()
        Me.picDull = New System.Windows.Forms.PictureBox()
        Me.chkTwin = New System.Windows.Forms.CheckBox()
        Me.chkDull = New System.Windows.Forms.CheckBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpAdopt = New System.Windows.Forms.GroupBox()
        Me.grpServer2 = New System.Windows.Forms.GroupBox()
        Me.grpServer3 = New System.Windows.Forms.GroupBox()
        Me.grpServer1 = New System.Windows.Forms.GroupBox()
        Me.grpHath = New System.Windows.Forms.GroupBox()
        Me.txtNeededHath = New System.Windows.Forms.TextBox()
        Me.txtDesiredHath = New System.Windows.Forms.TextBox()
        Me.numCurrentHath = New System.Windows.Forms.NumericUpDown()
        Me.lblNeeded = New System.Windows.Forms.Label()
        Me.lblDesired = New System.Windows.Forms.Label()
        Me.lblCurrentHath = New System.Windows.Forms.Label()
        Me.chkInnateA5 = New System.Windows.Forms.CheckBox()
        Me.chkCrystarium1 = New System.Windows.Forms.CheckBox()
        Me.chkCrystarium2 = New System.Windows.Forms.CheckBox()
        Me.chkCrystarium3 = New System.Windows.Forms.CheckBox()
        CType(Me.numCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSlots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHours2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpeed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHours3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpeed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHours1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpeed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabPerks1.SuspendLayout()
        Me.tabPerks2.SuspendLayout()
        Me.tabPerks3.SuspendLayout()
        Me.tabPerks4.SuspendLayout()
        Me.tabPerks5.SuspendLayout()
        Me.tabStars.SuspendLayout()
        CType(Me.picCatgirl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSeptua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTriStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuintStar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAwards.SuspendLayout()
        CType(Me.picSnowflakeEsteem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSnowflakePride, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSnowflakeHand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPurpleCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBlueCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYellowCrystal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDull, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdopt.SuspendLayout()
        Me.grpServer2.SuspendLayout()
        Me.grpServer3.SuspendLayout()
        Me.grpServer1.SuspendLayout()
        Me.grpHath.SuspendLayout()
        CType(Me.numCurrentHath, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkTagFlagging2
        '
        Me.chkTagFlagging2.AutoSize = True
        Me.chkTagFlagging2.Location = New System.Drawing.Point(5, 76)
        Me.chkTagFlagging2.Name = "chkTagFlagging2"
        Me.chkTagFlagging2.Size = New System.Drawing.Size(97, 17)
        Me.chkTagFlagging2.TabIndex = 8
        Me.chkTagFlagging2.Tag = "50"
        Me.chkTagFlagging2.Text = "Tag Flagging II"
        Me.ToolTips.SetToolTip(Me.chkTagFlagging2, "Increases the number of flaggable tags to ten good and ten bad tags." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Tag Flaggin" & _
                "g I Hath Perk to activate this perk.")
        Me.chkTagFlagging2.UseVisualStyleBackColor = True
        '
        'chkTagFlagging3
        '
        Me.chkTagFlagging3.AutoSize = True
        Me.chkTagFlagging3.Location = New System.Drawing.Point(108, 76)
        Me.chkTagFlagging3.Name = "chkTagFlagging3"
        Me.chkTagFlagging3.Size = New System.Drawing.Size(100, 17)
        Me.chkTagFlagging3.TabIndex = 9
        Me.chkTagFlagging3.Tag = "100"
        Me.chkTagFlagging3.Text = "Tag Flagging III"
        Me.ToolTips.SetToolTip(Me.chkTagFlagging3, "Adds two additional flag variations, one for good and one for bad tags." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Tag Flagging" & _
                " II Hath Perk to activate this perk.")
        Me.chkTagFlagging3.UseVisualStyleBackColor = True
        '
        'chkTagFlagging1
        '
        Me.chkTagFlagging1.AutoSize = True
        Me.chkTagFlagging1.Location = New System.Drawing.Point(344, 52)
        Me.chkTagFlagging1.Name = "chkTagFlagging1"
        Me.chkTagFlagging1.Size = New System.Drawing.Size(94, 17)
        Me.chkTagFlagging1.TabIndex = 7
        Me.chkTagFlagging1.Tag = "20"
        Me.chkTagFlagging1.Text = "Tag Flagging I"
        Me.ToolTips.SetToolTip(Me.chkTagFlagging1, "Allows you to specify up to five good and five bad tags. Galleries containing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "these tags are automatically flagged as such on the index and search pages.")
        Me.chkTagFlagging1.UseVisualStyleBackColor = True
        '
        'chkMorePages
        '
        Me.chkMorePages.AutoSize = True
        Me.chkMorePages.Location = New System.Drawing.Point(6, 30)
        Me.chkMorePages.Name = "chkMorePages"
        Me.chkMorePages.Size = New System.Drawing.Size(83, 17)
        Me.chkMorePages.TabIndex = 0
        Me.chkMorePages.Tag = "10"
        Me.chkMorePages.Text = "More Pages"
        Me.ToolTips.SetToolTip(Me.chkMorePages, "Doubles (x2) all limits on how many pages you can view every day on E-Hentai.org" & _
                " and E-Hentai Galleries.")
        Me.chkMorePages.UseVisualStyleBackColor = True
        '
        'chkLotsPages
        '
        Me.chkLotsPages.AutoSize = True
        Me.chkLotsPages.Location = New System.Drawing.Point(108, 30)
        Me.chkLotsPages.Name = "chkLotsPages"
        Me.chkLotsPages.Size = New System.Drawing.Size(91, 17)
        Me.chkLotsPages.TabIndex = 1
        Me.chkLotsPages.Tag = "30"
        Me.chkLotsPages.Text = "Lots of Pages"
        Me.ToolTips.SetToolTip(Me.chkLotsPages, "Quadruples (x4) all limits on how many pages you can view every day on E-Hentai.o" & _
                "rg and E-Hentai Galleries." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the More Pages Hath Perk to activate this pe" & _
                "rk.")
        Me.chkLotsPages.UseVisualStyleBackColor = True
        '
        'chkThumbsUp
        '
        Me.chkThumbsUp.AutoSize = True
        Me.chkThumbsUp.Location = New System.Drawing.Point(6, 30)
        Me.chkThumbsUp.Name = "chkThumbsUp"
        Me.chkThumbsUp.Size = New System.Drawing.Size(81, 17)
        Me.chkThumbsUp.TabIndex = 11
        Me.chkThumbsUp.Tag = "50"
        Me.chkThumbsUp.Text = "Thumbs Up"
        Me.ToolTips.SetToolTip(Me.chkThumbsUp, "Further increaes the maximum number of thumbnail rows to 14." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the The Big Picture Hath" & _
                " Perk to activate this perk.")
        Me.chkThumbsUp.UseVisualStyleBackColor = True
        '
        'chkTooManyPages
        '
        Me.chkTooManyPages.AutoSize = True
        Me.chkTooManyPages.Location = New System.Drawing.Point(218, 30)
        Me.chkTooManyPages.Name = "chkTooManyPages"
        Me.chkTooManyPages.Size = New System.Drawing.Size(107, 17)
        Me.chkTooManyPages.TabIndex = 2
        Me.chkTooManyPages.Tag = "50"
        Me.chkTooManyPages.Text = "Too Many Pages"
        Me.ToolTips.SetToolTip(Me.chkTooManyPages, "Octuples (x8) all limits on how many pages you can view every day on E-Hentai.org" & _
                " and E-Hentai Galleries." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Lots of Pages Hath Perk to activate thi" & _
                "s perk.")
        Me.chkTooManyPages.UseVisualStyleBackColor = True
        '
        'chkBigPicture
        '
        Me.chkBigPicture.AutoSize = True
        Me.chkBigPicture.Location = New System.Drawing.Point(344, 76)
        Me.chkBigPicture.Name = "chkBigPicture"
        Me.chkBigPicture.Size = New System.Drawing.Size(99, 17)
        Me.chkBigPicture.TabIndex = 10
        Me.chkBigPicture.Tag = "20"
        Me.chkBigPicture.Text = "The Big Picture"
        Me.ToolTips.SetToolTip(Me.chkBigPicture, "Unlocks the displaying of large thumbnails, and increases the maximum number of " & _
                "thumbnail rows to 8.")
        Me.chkBigPicture.UseVisualStyleBackColor = True
        '
        'chkStrongLove
        '
        Me.chkStrongLove.AutoSize = True
        Me.chkStrongLove.Location = New System.Drawing.Point(344, 30)
        Me.chkStrongLove.Name = "chkStrongLove"
        Me.chkStrongLove.Size = New System.Drawing.Size(84, 17)
        Me.chkStrongLove.TabIndex = 3
        Me.chkStrongLove.Tag = "5"
        Me.chkStrongLove.Text = "Strong Love"
        Me.ToolTips.SetToolTip(Me.chkStrongLove, "Increases the number of favorite slots to 1000.")
        Me.chkStrongLove.UseVisualStyleBackColor = True
        '
        'chkStrongerLove
        '
        Me.chkStrongerLove.AutoSize = True
        Me.chkStrongerLove.Location = New System.Drawing.Point(6, 52)
        Me.chkStrongerLove.Name = "chkStrongerLove"
        Me.chkStrongerLove.Size = New System.Drawing.Size(93, 17)
        Me.chkStrongerLove.TabIndex = 4
        Me.chkStrongerLove.Tag = "25"
        Me.chkStrongerLove.Text = "Stronger Love"
        Me.ToolTips.SetToolTip(Me.chkStrongerLove, "Increases the number of favorite slots to 2500." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Strong Love Hath Perk " & _
                "to activate this perk.")
        Me.chkStrongerLove.UseVisualStyleBackColor = True
        '
        'chkStrongestLove
        '
        Me.chkStrongestLove.AutoSize = True
        Me.chkStrongestLove.Location = New System.Drawing.Point(108, 52)
        Me.chkStrongestLove.Name = "chkStrongestLove"
        Me.chkStrongestLove.Size = New System.Drawing.Size(98, 17)
        Me.chkStrongestLove.TabIndex = 5
        Me.chkStrongestLove.Tag = "50"
        Me.chkStrongestLove.Text = "Strongest Love"
        Me.ToolTips.SetToolTip(Me.chkStrongestLove, "Increases the number of favorite slots to 5000." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Stronger Love Hath P" & _
                "erk to activate this perk.")
        Me.chkStrongestLove.UseVisualStyleBackColor = True
        '
        'chkAdsBeGone
        '
        Me.chkAdsBeGone.AutoSize = True
        Me.chkAdsBeGone.Location = New System.Drawing.Point(218, 53)
        Me.chkAdsBeGone.Name = "chkAdsBeGone"
        Me.chkAdsBeGone.Size = New System.Drawing.Size(89, 17)
        Me.chkAdsBeGone.TabIndex = 6
        Me.chkAdsBeGone.Tag = "20"
        Me.chkAdsBeGone.Text = "Ads-Be-Gone"
        Me.ToolTips.SetToolTip(Me.chkAdsBeGone, "Unlocks the display ads toggle for E-Hentai Galleries on the User Settings page. " & _
                "This will allow you to browse E-Hentai Galleries" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sans ads, and still retain your conscie" & _
                "nce.")
        Me.chkAdsBeGone.UseVisualStyleBackColor = True
        '
        'chkPageEn7
        '
        Me.chkPageEn7.AutoSize = True
        Me.chkPageEn7.Location = New System.Drawing.Point(6, 76)
        Me.chkPageEn7.Name = "chkPageEn7"
        Me.chkPageEn7.Size = New System.Drawing.Size(106, 17)
        Me.chkPageEn7.TabIndex = 7
        Me.chkPageEn7.Tag = "1000"
        Me.chkPageEn7.Text = "Page Enlarge VII"
        Me.ToolTips.SetToolTip(Me.chkPageEn7, "Increases the number of results you can get per page on the index/search pages t" & _
                "o 100." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Paging Enlargement VI Hath Perk to activate this" & _
                " perk.")
        Me.chkPageEn7.UseVisualStyleBackColor = True
        '
        'chkPageEn6
        '
        Me.chkPageEn6.AutoSize = True
        Me.chkPageEn6.Location = New System.Drawing.Point(355, 53)
        Me.chkPageEn6.Name = "chkPageEn6"
        Me.chkPageEn6.Size = New System.Drawing.Size(103, 17)
        Me.chkPageEn6.TabIndex = 6
        Me.chkPageEn6.Tag = "750"
        Me.chkPageEn6.Text = "Page Enlarge VI"
        Me.ToolTips.SetToolTip(Me.chkPageEn6, "Increases the number of results you can get per page on the index/search pages t" & _
                "o 80." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Paging Enlargement V Hath Perk to activate this p" & _
                "erk.")
        Me.chkPageEn6.UseVisualStyleBackColor = True
        '
        'chkPageEn5
        '
        Me.chkPageEn5.AutoSize = True
        Me.chkPageEn5.Location = New System.Drawing.Point(228, 53)
        Me.chkPageEn5.Name = "chkPageEn5"
        Me.chkPageEn5.Size = New System.Drawing.Size(100, 17)
        Me.chkPageEn5.TabIndex = 5
        Me.chkPageEn5.Tag = "500"
        Me.chkPageEn5.Text = "Page Enlarge V"
        Me.ToolTips.SetToolTip(Me.chkPageEn5, "Increases the number of results you can get per page on the index/search pages t" & _
                "o 60." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Paging Enlargement IV Hath Perk to activate this p" & _
                "erk.")
        Me.chkPageEn5.UseVisualStyleBackColor = True
        '
        'chkPageEn4
        '
        Me.chkPageEn4.AutoSize = True
        Me.chkPageEn4.Location = New System.Drawing.Point(118, 53)
        Me.chkPageEn4.Name = "chkPageEn4"
        Me.chkPageEn4.Size = New System.Drawing.Size(103, 17)
        Me.chkPageEn4.TabIndex = 4
        Me.chkPageEn4.Tag = "250"
        Me.chkPageEn4.Text = "Page Enlarge IV"
        Me.ToolTips.SetToolTip(Me.chkPageEn4, "Increases the number of results you can get per page on the index/search pages t" & _
                "o 50." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Paging Enlargement III Hath Perk to activate this p" & _
                "erk.")
        Me.chkPageEn4.UseVisualStyleBackColor = True
        '
        'chkPageEn3
        '
        Me.chkPageEn3.AutoSize = True
        Me.chkPageEn3.Location = New System.Drawing.Point(6, 53)
        Me.chkPageEn3.Name = "chkPageEn3"
        Me.chkPageEn3.Size = New System.Drawing.Size(107, 17)
        Me.chkPageEn3.TabIndex = 3
        Me.chkPageEn3.Tag = "100"
        Me.chkPageEn3.Text = "Paging Enlarg. III"
        Me.ToolTips.SetToolTip(Me.chkPageEn3, "Increases the number of results you can get per page on the index/search pages t" & _
                "o 40." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Paging Enlargement II Hath Perk to activate this p" & _
                "erk.")
        Me.chkPageEn3.UseVisualStyleBackColor = True
        '
        'chkPageEn2
        '
        Me.chkPageEn2.AutoSize = True
        Me.chkPageEn2.Location = New System.Drawing.Point(355, 30)
        Me.chkPageEn2.Name = "chkPageEn2"
        Me.chkPageEn2.Size = New System.Drawing.Size(104, 17)
        Me.chkPageEn2.TabIndex = 2
        Me.chkPageEn2.Tag = "50"
        Me.chkPageEn2.Text = "Paging Enlarg. II"
        Me.ToolTips.SetToolTip(Me.chkPageEn2, "Increases the number of results you can get per page on the index/search pages t" & _
                "o 35." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Paging Enlargement I Hath Perk to activate this p" & _
                "erk.")
        Me.chkPageEn2.UseVisualStyleBackColor = True
        '
        'chkPageEn1
        '
        Me.chkPageEn1.AutoSize = True
        Me.chkPageEn1.Location = New System.Drawing.Point(228, 30)
        Me.chkPageEn1.Name = "chkPageEn1"
        Me.chkPageEn1.Size = New System.Drawing.Size(101, 17)
        Me.chkPageEn1.TabIndex = 1
        Me.chkPageEn1.Tag = "20"
        Me.chkPageEn1.Text = "Paging Enlarg. I"
        Me.ToolTips.SetToolTip(Me.chkPageEn1, "Increases the number of results you can get per page on the index/search pages t" & _
                "o 30.")
        Me.chkPageEn1.UseVisualStyleBackColor = True
        '
        'chkAllThumbs
        '
        Me.chkAllThumbs.AutoSize = True
        Me.chkAllThumbs.Location = New System.Drawing.Point(118, 30)
        Me.chkAllThumbs.Name = "chkAllThumbs"
        Me.chkAllThumbs.Size = New System.Drawing.Size(78, 17)
        Me.chkAllThumbs.TabIndex = 0
        Me.chkAllThumbs.Tag = "100"
        Me.chkAllThumbs.Text = "All Thumbs"
        Me.ToolTips.SetToolTip(Me.chkAllThumbs, "Further increaes the maximum number of thumbnail rows to 20." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Thumbs Up Hath " & _
                "Perk to activate this perk.")
        Me.chkAllThumbs.UseVisualStyleBackColor = True
        '
        'chkWhiteAura
        '
        Me.chkWhiteAura.AutoSize = True
        Me.chkWhiteAura.Location = New System.Drawing.Point(228, 76)
        Me.chkWhiteAura.Name = "chkWhiteAura"
        Me.chkWhiteAura.Size = New System.Drawing.Size(79, 17)
        Me.chkWhiteAura.TabIndex = 9
        Me.chkWhiteAura.Tag = "200"
        Me.chkWhiteAura.Text = "White Aura"
        Me.ToolTips.SetToolTip(Me.chkWhiteAura, "Unlocks the White Aura. This aura does not use an Aura Slot, and is always activ" & _
                "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+50% bonus to gained EXP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & _
                "25% Power" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+10% HP Bonus")
        Me.chkWhiteAura.UseVisualStyleBackColor = True
        '
        'chkBlackAura
        '
        Me.chkBlackAura.AutoSize = True
        Me.chkBlackAura.Location = New System.Drawing.Point(118, 76)
        Me.chkBlackAura.Name = "chkBlackAura"
        Me.chkBlackAura.Size = New System.Drawing.Size(78, 17)
        Me.chkBlackAura.TabIndex = 8
        Me.chkBlackAura.Tag = "200"
        Me.chkBlackAura.Text = "Black Aura"
        Me.ToolTips.SetToolTip(Me.chkBlackAura, "Unlocks the Black Aura. This aura does not use an Aura Slot, and is always activ" & _
                "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+50% bonus to gained EXP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & _
                "25% Power" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+10% MP Bonus")
        Me.chkBlackAura.UseVisualStyleBackColor = True
        '
        'chkRainbow
        '
        Me.chkRainbow.AutoSize = True
        Me.chkRainbow.Location = New System.Drawing.Point(355, 76)
        Me.chkRainbow.Name = "chkRainbow"
        Me.chkRainbow.Size = New System.Drawing.Size(93, 17)
        Me.chkRainbow.TabIndex = 10
        Me.chkRainbow.Tag = "500"
        Me.chkRainbow.Text = "Rainbow Aura"
        Me.ToolTips.SetToolTip(Me.chkRainbow, "Unlocks the Rainbow Aura. This aura does not use an Aura Slot, and is always act" & _
                "ive." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+77% bonus to gained EXP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & _
                "77% Power" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+50% HP/MP/SP Regen Rate")
        Me.chkRainbow.UseVisualStyleBackColor = True
        '
        'chkQuick
        '
        Me.chkQuick.AutoSize = True
        Me.chkQuick.Location = New System.Drawing.Point(6, 30)
        Me.chkQuick.Name = "chkQuick"
        Me.chkQuick.Size = New System.Drawing.Size(92, 17)
        Me.chkQuick.TabIndex = 11
        Me.chkQuick.Tag = "300"
        Me.chkQuick.Text = "Quick Browse"
        Me.ToolTips.SetToolTip(Me.chkQuick, resources.GetString("chkQuick.ToolTip"))
        Me.chkQuick.UseVisualStyleBackColor = True
        '
        'chkStockOptions
        '
        Me.chkStockOptions.AutoSize = True
        Me.chkStockOptions.Location = New System.Drawing.Point(219, 76)
        Me.chkStockOptions.Name = "chkStockOptions"
        Me.chkStockOptions.Size = New System.Drawing.Size(93, 17)
        Me.chkStockOptions.TabIndex = 9
        Me.chkStockOptions.Tag = "900"
        Me.chkStockOptions.Text = "Stock Options"
        Me.ToolTips.SetToolTip(Me.chkStockOptions, resources.GetString("chkStockOptions.ToolTip"))
        Me.chkStockOptions.UseVisualStyleBackColor = True
        '
        'chkMasterMiser
        '
        Me.chkMasterMiser.AutoSize = True
        Me.chkMasterMiser.Location = New System.Drawing.Point(108, 76)
        Me.chkMasterMiser.Name = "chkMasterMiser"
        Me.chkMasterMiser.Size = New System.Drawing.Size(86, 17)
        Me.chkMasterMiser.TabIndex = 8
        Me.chkMasterMiser.Tag = "600"
        Me.chkMasterMiser.Text = "Master Miser"
        Me.ToolTips.SetToolTip(Me.chkMasterMiser, resources.GetString("chkMasterMiser.ToolTip"))
        Me.chkMasterMiser.UseVisualStyleBackColor = True
        '
        'chkFrugality
        '
        Me.chkFrugality.AutoSize = True
        Me.chkFrugality.Location = New System.Drawing.Point(6, 76)
        Me.chkFrugality.Name = "chkFrugality"
        Me.chkFrugality.Size = New System.Drawing.Size(65, 17)
        Me.chkFrugality.TabIndex = 7
        Me.chkFrugality.Tag = "300"
        Me.chkFrugality.Text = "Frugality"
        Me.ToolTips.SetToolTip(Me.chkFrugality, resources.GetString("chkFrugality.ToolTip"))
        Me.chkFrugality.UseVisualStyleBackColor = True
        '
        'chkShortSeller
        '
        Me.chkShortSeller.AutoSize = True
        Me.chkShortSeller.Location = New System.Drawing.Point(345, 76)
        Me.chkShortSeller.Name = "chkShortSeller"
        Me.chkShortSeller.Size = New System.Drawing.Size(80, 17)
        Me.chkShortSeller.TabIndex = 10
        Me.chkShortSeller.Tag = "1400"
        Me.chkShortSeller.Text = "Short Seller"
        Me.ToolTips.SetToolTip(Me.chkShortSeller, resources.GetString("chkShortSeller.ToolTip"))
        Me.chkShortSeller.UseVisualStyleBackColor = True
        '
        'chkGoldenHandshake
        '
        Me.chkGoldenHandshake.AutoSize = True
        Me.chkGoldenHandshake.Location = New System.Drawing.Point(6, 30)
        Me.chkGoldenHandshake.Name = "chkGoldenHandshake"
        Me.chkGoldenHandshake.Size = New System.Drawing.Size(95, 17)
        Me.chkGoldenHandshake.TabIndex = 11
        Me.chkGoldenHandshake.Tag = "2000"
        Me.chkGoldenHandshake.Text = "G. Handshake"
        Me.ToolTips.SetToolTip(Me.chkGoldenHandshake, resources.GetString("chkGoldenHandshake.ToolTip"))
        Me.chkGoldenHandshake.UseVisualStyleBackColor = True
        '
        'chkCyberBrain
        '
        Me.chkCyberBrain.AutoSize = True
        Me.chkCyberBrain.Location = New System.Drawing.Point(219, 53)
        Me.chkCyberBrain.Name = "chkCyberBrain"
        Me.chkCyberBrain.Size = New System.Drawing.Size(80, 17)
        Me.chkCyberBrain.TabIndex = 5
        Me.chkCyberBrain.Tag = "1800"
        Me.chkCyberBrain.Text = "Cyber Brain"
        Me.ToolTips.SetToolTip(Me.chkCyberBrain, "Increases this EXP bonus to 100%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Learning Chip Hath Perk to acti" & _
                "vate this perk.")
        Me.chkCyberBrain.UseVisualStyleBackColor = True
        '
        'chkLearningChip
        '
        Me.chkLearningChip.AutoSize = True
        Me.chkLearningChip.Location = New System.Drawing.Point(108, 53)
        Me.chkLearningChip.Name = "chkLearningChip"
        Me.chkLearningChip.Size = New System.Drawing.Size(91, 17)
        Me.chkLearningChip.TabIndex = 4
        Me.chkLearningChip.Tag = "1300"
        Me.chkLearningChip.Text = "Learning Chip"
        Me.ToolTips.SetToolTip(Me.chkLearningChip, "Increases this EXP bonus to 75%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Mentats Hath Perk to activate this" & _
                " perk.")
        Me.chkLearningChip.UseVisualStyleBackColor = True
        '
        'chkMentats
        '
        Me.chkMentats.AutoSize = True
        Me.chkMentats.Location = New System.Drawing.Point(6, 53)
        Me.chkMentats.Name = "chkMentats"
        Me.chkMentats.Size = New System.Drawing.Size(64, 17)
        Me.chkMentats.TabIndex = 3
        Me.chkMentats.Tag = "800"
        Me.chkMentats.Text = "Mentats"
        Me.ToolTips.SetToolTip(Me.chkMentats, "Increases this EXP bonus to 50%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Thinking Cap Hath Perk to activate" & _
                " this perk.")
        Me.chkMentats.UseVisualStyleBackColor = True
        '
        'chkPennyPincher
        '
        Me.chkPennyPincher.AutoSize = True
        Me.chkPennyPincher.Location = New System.Drawing.Point(345, 53)
        Me.chkPennyPincher.Name = "chkPennyPincher"
        Me.chkPennyPincher.Size = New System.Drawing.Size(95, 17)
        Me.chkPennyPincher.TabIndex = 6
        Me.chkPennyPincher.Tag = "100"
        Me.chkPennyPincher.Text = "Penny Pincher"
        Me.ToolTips.SetToolTip(Me.chkPennyPincher, resources.GetString("chkPennyPincher.ToolTip"))
        Me.chkPennyPincher.UseVisualStyleBackColor = True
        '
        'chkThinkingCap
        '
        Me.chkThinkingCap.AutoSize = True
        Me.chkThinkingCap.Location = New System.Drawing.Point(345, 30)
        Me.chkThinkingCap.Name = "chkThinkingCap"
        Me.chkThinkingCap.Size = New System.Drawing.Size(89, 17)
        Me.chkThinkingCap.TabIndex = 2
        Me.chkThinkingCap.Tag = "550"
        Me.chkThinkingCap.Text = "Thinking Cap"
        Me.ToolTips.SetToolTip(Me.chkThinkingCap, "Increases this EXP bonus to 35%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Disciplined Learner Hath Perk " & _
                "to activate this perk.")
        Me.chkThinkingCap.UseVisualStyleBackColor = True
        '
        'chkDisciplined
        '
        Me.chkDisciplined.AutoSize = True
        Me.chkDisciplined.Location = New System.Drawing.Point(219, 30)
        Me.chkDisciplined.Name = "chkDisciplined"
        Me.chkDisciplined.Size = New System.Drawing.Size(97, 17)
        Me.chkDisciplined.TabIndex = 1
        Me.chkDisciplined.Tag = "350"
        Me.chkDisciplined.Text = "Discip. Learner"
        Me.ToolTips.SetToolTip(Me.chkDisciplined, "Increases this EXP bonus to 20%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Organized Mind Hath Perk to act" & _
                "ivate this perk.")
        Me.chkDisciplined.UseVisualStyleBackColor = True
        '
        'chkOrganizedMind
        '
        Me.chkOrganizedMind.AutoSize = True
        Me.chkOrganizedMind.Location = New System.Drawing.Point(108, 30)
        Me.chkOrganizedMind.Name = "chkOrganizedMind"
        Me.chkOrganizedMind.Size = New System.Drawing.Size(100, 17)
        Me.chkOrganizedMind.TabIndex = 0
        Me.chkOrganizedMind.Tag = "200"
        Me.chkOrganizedMind.Text = "Organized Mind"
        Me.ToolTips.SetToolTip(Me.chkOrganizedMind, "Increases all gained EXP by 10%. This increase is applied separately after all ot" & _
                "her bonuses have been added.")
        Me.chkOrganizedMind.UseVisualStyleBackColor = True
        '
        'chkAttunedGrace
        '
        Me.chkAttunedGrace.AutoSize = True
        Me.chkAttunedGrace.Location = New System.Drawing.Point(227, 28)
        Me.chkAttunedGrace.Name = "chkAttunedGrace"
        Me.chkAttunedGrace.Size = New System.Drawing.Size(101, 17)
        Me.chkAttunedGrace.TabIndex = 11
        Me.chkAttunedGrace.Tag = "2500"
        Me.chkAttunedGrace.Text = "Attuned - Grace"
        Me.ToolTips.SetToolTip(Me.chkAttunedGrace, resources.GetString("chkAttunedGrace.ToolTip"))
        Me.chkAttunedGrace.UseVisualStyleBackColor = True
        '
        'chkDaemon
        '
        Me.chkDaemon.AutoSize = True
        Me.chkDaemon.Location = New System.Drawing.Point(117, 28)
        Me.chkDaemon.Name = "chkDaemon"
        Me.chkDaemon.Size = New System.Drawing.Size(99, 17)
        Me.chkDaemon.TabIndex = 10
        Me.chkDaemon.Tag = "1000"
        Me.chkDaemon.Text = "Dæmon Duality"
        Me.ToolTips.SetToolTip(Me.chkDaemon, "Increases the minimum damage of your Spirit Attack by 5%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increases the maximum damage of your Spirit Att" & _
                "ack by 25%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Increases attack damage and magic damage by 5%.")
        Me.chkDaemon.UseVisualStyleBackColor = True
        '
        'chkInnateA4
        '
        Me.chkInnateA4.AutoSize = True
        Me.chkInnateA4.Location = New System.Drawing.Point(6, 76)
        Me.chkInnateA4.Name = "chkInnateA4"
        Me.chkInnateA4.Size = New System.Drawing.Size(106, 17)
        Me.chkInnateA4.TabIndex = 9
        Me.chkInnateA4.Tag = "500"
        Me.chkInnateA4.Text = "Innate Arcana IV"
        Me.ToolTips.SetToolTip(Me.chkInnateA4, "Unlocks a fourth auto-cast slot, and reduces total upkeep by 45%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Innate Ar" & _
                "cana III Hath Perk to activate this perk.")
        Me.chkInnateA4.UseVisualStyleBackColor = True
        '
        'chkInnateA3
        '
        Me.chkInnateA3.AutoSize = True
        Me.chkInnateA3.Location = New System.Drawing.Point(351, 53)
        Me.chkInnateA3.Name = "chkInnateA3"
        Me.chkInnateA3.Size = New System.Drawing.Size(105, 17)
        Me.chkInnateA3.TabIndex = 8
        Me.chkInnateA3.Tag = "250"
        Me.chkInnateA3.Text = "Innate Arcana III"
        Me.ToolTips.SetToolTip(Me.chkInnateA3, "Unlocks a third auto-cast slot, and reduces total upkeep by 30%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Innate Arcana II" & _
                " Hath Perk to activate this perk.")
        Me.chkInnateA3.UseVisualStyleBackColor = True
        '
        'chkInnateA2
        '
        Me.chkInnateA2.AutoSize = True
        Me.chkInnateA2.Location = New System.Drawing.Point(225, 53)
        Me.chkInnateA2.Name = "chkInnateA2"
        Me.chkInnateA2.Size = New System.Drawing.Size(102, 17)
        Me.chkInnateA2.TabIndex = 7
        Me.chkInnateA2.Tag = "100"
        Me.chkInnateA2.Text = "Innate Arcana II"
        Me.ToolTips.SetToolTip(Me.chkInnateA2, "Unlocks a second auto-cast slot, and reduces total upkeep by 15%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Innate Arcana I H" & _
                "ath Perk to activate this perk.")
        Me.chkInnateA2.UseVisualStyleBackColor = True
        '
        'chkInnateA1
        '
        Me.chkInnateA1.AutoSize = True
        Me.chkInnateA1.Location = New System.Drawing.Point(114, 53)
        Me.chkInnateA1.Name = "chkInnateA1"
        Me.chkInnateA1.Size = New System.Drawing.Size(99, 17)
        Me.chkInnateA1.TabIndex = 6
        Me.chkInnateA1.Tag = "50"
        Me.chkInnateA1.Text = "Innate Arcana I"
        Me.ToolTips.SetToolTip(Me.chkInnateA1, "Unlocks the first auto-cast slot in the HentaiVerse. This allows you to select a" & _
                " spell that will be cast automatically.")
        Me.chkInnateA1.UseVisualStyleBackColor = True
        '
        'chkNirvana
        '
        Me.chkNirvana.AutoSize = True
        Me.chkNirvana.Location = New System.Drawing.Point(6, 53)
        Me.chkNirvana.Name = "chkNirvana"
        Me.chkNirvana.Size = New System.Drawing.Size(63, 17)
        Me.chkNirvana.TabIndex = 3
        Me.chkNirvana.Tag = "1000"
        Me.chkNirvana.Text = "Nirvana"
        Me.ToolTips.SetToolTip(Me.chkNirvana, "Increases this karma bonus to 100%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Freed Spirit Hath Perk to activate" & _
                " this perk.")
        Me.chkNirvana.UseVisualStyleBackColor = True
        '
        'chkFreedSpirit
        '
        Me.chkFreedSpirit.AutoSize = True
        Me.chkFreedSpirit.Location = New System.Drawing.Point(351, 30)
        Me.chkFreedSpirit.Name = "chkFreedSpirit"
        Me.chkFreedSpirit.Size = New System.Drawing.Size(79, 17)
        Me.chkFreedSpirit.TabIndex = 2
        Me.chkFreedSpirit.Tag = "700"
        Me.chkFreedSpirit.Text = "Freed Spirit"
        Me.ToolTips.SetToolTip(Me.chkFreedSpirit, "Increases this karma bonus to 75%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Meditation Hath Perk to activate t" & _
                "his perk.")
        Me.chkFreedSpirit.UseVisualStyleBackColor = True
        '
        'chkMeditation
        '
        Me.chkMeditation.AutoSize = True
        Me.chkMeditation.Location = New System.Drawing.Point(225, 30)
        Me.chkMeditation.Name = "chkMeditation"
        Me.chkMeditation.Size = New System.Drawing.Size(75, 17)
        Me.chkMeditation.TabIndex = 1
        Me.chkMeditation.Tag = "400"
        Me.chkMeditation.Text = "Meditation"
        Me.ToolTips.SetToolTip(Me.chkMeditation, "Increases this karma bonus to 50%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Stoism Hath Perk to activate this" & _
                " perk.")
        Me.chkMeditation.UseVisualStyleBackColor = True
        '
        'chkStoism
        '
        Me.chkStoism.AutoSize = True
        Me.chkStoism.Location = New System.Drawing.Point(114, 30)
        Me.chkStoism.Name = "chkStoism"
        Me.chkStoism.Size = New System.Drawing.Size(57, 17)
        Me.chkStoism.TabIndex = 0
        Me.chkStoism.Tag = "200"
        Me.chkStoism.Text = "Stoism"
        Me.ToolTips.SetToolTip(Me.chkStoism, "Amplifies all received positive karma by 25%. This increase is applied separately" & _
                " after all other bonuses have been added.")
        Me.chkStoism.UseVisualStyleBackColor = True
        '
        'chkAttunedKnowledge
        '
        Me.chkAttunedKnowledge.AutoSize = True
        Me.chkAttunedKnowledge.Location = New System.Drawing.Point(6, 51)
        Me.chkAttunedKnowledge.Name = "chkAttunedKnowledge"
        Me.chkAttunedKnowledge.Size = New System.Drawing.Size(102, 17)
        Me.chkAttunedKnowledge.TabIndex = 1
        Me.chkAttunedKnowledge.Tag = "6000"
        Me.chkAttunedKnowledge.Text = "Attuned - Know."
        Me.ToolTips.SetToolTip(Me.chkAttunedKnowledge, resources.GetString("chkAttunedKnowledge.ToolTip"))
        Me.chkAttunedKnowledge.UseVisualStyleBackColor = True
        '
        'chkFreeDust
        '
        Me.chkFreeDust.AutoSize = True
        Me.chkFreeDust.Location = New System.Drawing.Point(354, 28)
        Me.chkFreeDust.Name = "chkFreeDust"
        Me.chkFreeDust.Size = New System.Drawing.Size(86, 17)
        Me.chkFreeDust.TabIndex = 0
        Me.chkFreeDust.Tag = "4000"
        Me.chkFreeDust.Text = "Free-Flowing"
        Me.ToolTips.SetToolTip(Me.chkFreeDust, resources.GetString("chkFreeDust.ToolTip"))
        Me.chkFreeDust.UseVisualStyleBackColor = True
        '
        'chkGoldenCompasses
        '
        Me.chkGoldenCompasses.AutoSize = True
        Me.chkGoldenCompasses.Location = New System.Drawing.Point(117, 51)
        Me.chkGoldenCompasses.Name = "chkGoldenCompasses"
        Me.chkGoldenCompasses.Size = New System.Drawing.Size(93, 17)
        Me.chkGoldenCompasses.TabIndex = 2
        Me.chkGoldenCompasses.Tag = "8500"
        Me.chkGoldenCompasses.Text = "Golden Comp."
        Me.ToolTips.SetToolTip(Me.chkGoldenCompasses, resources.GetString("chkGoldenCompasses.ToolTip"))
        Me.chkGoldenCompasses.UseVisualStyleBackColor = True
        '
        'chkParadiseLost
        '
        Me.chkParadiseLost.AutoSize = True
        Me.chkParadiseLost.Location = New System.Drawing.Point(227, 51)
        Me.chkParadiseLost.Name = "chkParadiseLost"
        Me.chkParadiseLost.Size = New System.Drawing.Size(90, 17)
        Me.chkParadiseLost.TabIndex = 3
        Me.chkParadiseLost.Tag = "12000"
        Me.chkParadiseLost.Text = "Paradise Lost"
        Me.ToolTips.SetToolTip(Me.chkParadiseLost, resources.GetString("chkParadiseLost.ToolTip"))
        Me.chkParadiseLost.UseVisualStyleBackColor = True
        '
        'numCustom
        '
        Me.numCustom.Location = New System.Drawing.Point(61, 75)
        Me.numCustom.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numCustom.Name = "numCustom"
        Me.numCustom.Size = New System.Drawing.Size(76, 20)
        Me.numCustom.TabIndex = 4
        Me.ToolTips.SetToolTip(Me.numCustom, "Define a custom amount of hath you want.")
        '
        'txtRateAdopt
        '
        Me.txtRateAdopt.Location = New System.Drawing.Point(68, 47)
        Me.txtRateAdopt.Name = "txtRateAdopt"
        Me.txtRateAdopt.ReadOnly = True
        Me.txtRateAdopt.Size = New System.Drawing.Size(78, 20)
        Me.txtRateAdopt.TabIndex = 3
        Me.txtRateAdopt.TabStop = False
        Me.ToolTips.SetToolTip(Me.txtRateAdopt, "Hath Generated per Day")
        '
        'numSlots
        '
        Me.numSlots.Location = New System.Drawing.Point(68, 21)
        Me.numSlots.Name = "numSlots"
        Me.numSlots.Size = New System.Drawing.Size(78, 20)
        Me.numSlots.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.numSlots, "Numer of slots you have adopted.")
        '
        'lblRateAdopt
        '
        Me.lblRateAdopt.AutoSize = True
        Me.lblRateAdopt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRateAdopt.Location = New System.Drawing.Point(6, 50)
        Me.lblRateAdopt.Name = "lblRateAdopt"
        Me.lblRateAdopt.Size = New System.Drawing.Size(34, 13)
        Me.lblRateAdopt.TabIndex = 2
        Me.lblRateAdopt.Text = "Rate"
        Me.ToolTips.SetToolTip(Me.lblRateAdopt, "Hath Generated per Day")
        '
        'lblNumSlots
        '
        Me.lblNumSlots.AutoSize = True
        Me.lblNumSlots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumSlots.Location = New System.Drawing.Point(6, 21)
        Me.lblNumSlots.Name = "lblNumSlots"
        Me.lblNumSlots.Size = New System.Drawing.Size(35, 13)
        Me.lblNumSlots.TabIndex = 0
        Me.lblNumSlots.Text = "Slots"
        Me.ToolTips.SetToolTip(Me.lblNumSlots, "Numer of slots you have adopted.")
        '
        'lblHours2
        '
        Me.lblHours2.AutoSize = True
        Me.lblHours2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHours2.Location = New System.Drawing.Point(6, 75)
        Me.lblHours2.Name = "lblHours2"
        Me.lblHours2.Size = New System.Drawing.Size(40, 13)
        Me.lblHours2.TabIndex = 4
        Me.lblHours2.Text = "Hours"
        Me.ToolTips.SetToolTip(Me.lblHours2, "Estimated Active hours per day.")
        '
        'numHours2
        '
        Me.numHours2.Location = New System.Drawing.Point(68, 73)
        Me.numHours2.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.numHours2.Name = "numHours2"
        Me.numHours2.Size = New System.Drawing.Size(80, 20)
        Me.numHours2.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numHours2, "Estimated Active hours per day.")
        Me.numHours2.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'txtRate2
        '
        Me.txtRate2.Location = New System.Drawing.Point(68, 47)
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.ReadOnly = True
        Me.txtRate2.Size = New System.Drawing.Size(78, 20)
        Me.txtRate2.TabIndex = 3
        Me.txtRate2.TabStop = False
        Me.ToolTips.SetToolTip(Me.txtRate2, "Hath Generated per Day")
        '
        'numSpeed2
        '
        Me.numSpeed2.DecimalPlaces = 2
        Me.numSpeed2.Location = New System.Drawing.Point(68, 21)
        Me.numSpeed2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSpeed2.Name = "numSpeed2"
        Me.numSpeed2.Size = New System.Drawing.Size(78, 20)
        Me.numSpeed2.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.numSpeed2, "Your server's speed in KB/s, as seen on the Hentai@Home Page")
        '
        'lblRate2
        '
        Me.lblRate2.AutoSize = True
        Me.lblRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRate2.Location = New System.Drawing.Point(6, 50)
        Me.lblRate2.Name = "lblRate2"
        Me.lblRate2.Size = New System.Drawing.Size(34, 13)
        Me.lblRate2.TabIndex = 2
        Me.lblRate2.Text = "Rate"
        Me.ToolTips.SetToolTip(Me.lblRate2, "Hath Generated per Day")
        '
        'lblSpeed2
        '
        Me.lblSpeed2.AutoSize = True
        Me.lblSpeed2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed2.Location = New System.Drawing.Point(6, 21)
        Me.lblSpeed2.Name = "lblSpeed2"
        Me.lblSpeed2.Size = New System.Drawing.Size(43, 13)
        Me.lblSpeed2.TabIndex = 0
        Me.lblSpeed2.Text = "Speed"
        Me.ToolTips.SetToolTip(Me.lblSpeed2, "Your server's speed in KB/s, as seen on the Hentai@Home Page")
        '
        'lblHours3
        '
        Me.lblHours3.AutoSize = True
        Me.lblHours3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHours3.Location = New System.Drawing.Point(6, 75)
        Me.lblHours3.Name = "lblHours3"
        Me.lblHours3.Size = New System.Drawing.Size(40, 13)
        Me.lblHours3.TabIndex = 4
        Me.lblHours3.Text = "Hours"
        Me.ToolTips.SetToolTip(Me.lblHours3, "Estimated Active hours per day.")
        '
        'numHours3
        '
        Me.numHours3.Location = New System.Drawing.Point(68, 73)
        Me.numHours3.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.numHours3.Name = "numHours3"
        Me.numHours3.Size = New System.Drawing.Size(80, 20)
        Me.numHours3.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numHours3, "Estimated Active hours per day.")
        Me.numHours3.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'txtRate3
        '
        Me.txtRate3.Location = New System.Drawing.Point(68, 47)
        Me.txtRate3.Name = "txtRate3"
        Me.txtRate3.ReadOnly = True
        Me.txtRate3.Size = New System.Drawing.Size(78, 20)
        Me.txtRate3.TabIndex = 3
        Me.txtRate3.TabStop = False
        Me.ToolTips.SetToolTip(Me.txtRate3, "Hath Generated per Day")
        '
        'numSpeed3
        '
        Me.numSpeed3.DecimalPlaces = 2
        Me.numSpeed3.Location = New System.Drawing.Point(68, 21)
        Me.numSpeed3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSpeed3.Name = "numSpeed3"
        Me.numSpeed3.Size = New System.Drawing.Size(78, 20)
        Me.numSpeed3.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.numSpeed3, "Your server's speed in KB/s, as seen on the Hentai@Home Page")
        '
        'lblRate3
        '
        Me.lblRate3.AutoSize = True
        Me.lblRate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRate3.Location = New System.Drawing.Point(6, 50)
        Me.lblRate3.Name = "lblRate3"
        Me.lblRate3.Size = New System.Drawing.Size(34, 13)
        Me.lblRate3.TabIndex = 2
        Me.lblRate3.Text = "Rate"
        Me.ToolTips.SetToolTip(Me.lblRate3, "Hath Generated per Day")
        '
        'lblSpeed3
        '
        Me.lblSpeed3.AutoSize = True
        Me.lblSpeed3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed3.Location = New System.Drawing.Point(6, 21)
        Me.lblSpeed3.Name = "lblSpeed3"
        Me.lblSpeed3.Size = New System.Drawing.Size(43, 13)
        Me.lblSpeed3.TabIndex = 0
        Me.lblSpeed3.Text = "Speed"
        Me.ToolTips.SetToolTip(Me.lblSpeed3, "Your server's speed in KB/s, as seen on the Hentai@Home Page")
        '
        'lblHours1
        '
        Me.lblHours1.AutoSize = True
        Me.lblHours1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHours1.Location = New System.Drawing.Point(6, 75)
        Me.lblHours1.Name = "lblHours1"
        Me.lblHours1.Size = New System.Drawing.Size(40, 13)
        Me.lblHours1.TabIndex = 4
        Me.lblHours1.Text = "Hours"
        Me.ToolTips.SetToolTip(Me.lblHours1, "Estimated Active hours per day.")
        '
        'numHours1
        '
        Me.numHours1.Location = New System.Drawing.Point(66, 73)
        Me.numHours1.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.numHours1.Name = "numHours1"
        Me.numHours1.Size = New System.Drawing.Size(80, 20)
        Me.numHours1.TabIndex = 5
        Me.ToolTips.SetToolTip(Me.numHours1, "Estimated Active hours per day.")
        Me.numHours1.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'txtRate1
        '
        Me.txtRate1.Location = New System.Drawing.Point(68, 47)
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.ReadOnly = True
        Me.txtRate1.Size = New System.Drawing.Size(78, 20)
        Me.txtRate1.TabIndex = 3
        Me.txtRate1.TabStop = False
        Me.ToolTips.SetToolTip(Me.txtRate1, "Hath Generated per Day")
        '
        'numSpeed1
        '
        Me.numSpeed1.DecimalPlaces = 2
        Me.numSpeed1.Location = New System.Drawing.Point(68, 21)
        Me.numSpeed1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSpeed1.Name = "numSpeed1"
        Me.numSpeed1.Size = New System.Drawing.Size(78, 20)
        Me.numSpeed1.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.numSpeed1, "Your server's speed in KB/s, as seen on the Hentai@Home Page")
        '
        'lblRate1
        '
        Me.lblRate1.AutoSize = True
        Me.lblRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRate1.Location = New System.Drawing.Point(6, 50)
        Me.lblRate1.Name = "lblRate1"
        Me.lblRate1.Size = New System.Drawing.Size(34, 13)
        Me.lblRate1.TabIndex = 2
        Me.lblRate1.Text = "Rate"
        Me.ToolTips.SetToolTip(Me.lblRate1, "Hath Generated per Day")
        '
        'lblSpeed1
        '
        Me.lblSpeed1.AutoSize = True
        Me.lblSpeed1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed1.Location = New System.Drawing.Point(6, 21)
        Me.lblSpeed1.Name = "lblSpeed1"
        Me.lblSpeed1.Size = New System.Drawing.Size(43, 13)
        Me.lblSpeed1.TabIndex = 0
        Me.lblSpeed1.Text = "Speed"
        Me.ToolTips.SetToolTip(Me.lblSpeed1, "Your server's speed in KB/s, as seen on the Hentai@Home Page")
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(46, 187)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(114, 20)
        Me.txtTime.TabIndex = 9
        Me.txtTime.TabStop = False
        Me.txtTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTips.SetToolTip(Me.txtTime, "Time remaining to get Desired Hath (Days, Hours, Minutes)")
        '
        'txtTotalRate
        '
        Me.txtTotalRate.Location = New System.Drawing.Point(66, 61)
        Me.txtTotalRate.Name = "txtTotalRate"
        Me.txtTotalRate.ReadOnly = True
        Me.txtTotalRate.Size = New System.Drawing.Size(94, 20)
        Me.txtTotalRate.TabIndex = 3
        Me.txtTotalRate.TabStop = False
        Me.txtTotalRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTips.SetToolTip(Me.txtTotalRate, "Hath Generated per Day")
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(6, 190)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(34, 13)
        Me.lblTime.TabIndex = 8
        Me.lblTime.Text = "Time"
        Me.ToolTips.SetToolTip(Me.lblTime, "Time remaining to get Desired Hath")
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRate.Location = New System.Drawing.Point(6, 64)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(34, 13)
        Me.lblRate.TabIndex = 2
        Me.lblRate.Text = "Rate"
        Me.ToolTips.SetToolTip(Me.lblRate, "Hath Generated per Day")
        '
        'chkTagFlagging4
        '
        Me.chkTagFlagging4.AutoSize = True
        Me.chkTagFlagging4.Location = New System.Drawing.Point(218, 76)
        Me.chkTagFlagging4.Name = "chkTagFlagging4"
        Me.chkTagFlagging4.Size = New System.Drawing.Size(101, 17)
        Me.chkTagFlagging4.TabIndex = 15
        Me.chkTagFlagging4.Tag = "200"
        Me.chkTagFlagging4.Text = "Tag Flagging IV"
        Me.ToolTips.SetToolTip(Me.chkTagFlagging4, "Adds two more flag variations, for a total of three good and three bad variants." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the " & _
                "Tag Flagging III Hath Perk to activate this perk.")
        Me.chkTagFlagging4.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabPerks1)
        Me.TabControl1.Controls.Add(Me.tabPerks2)
        Me.TabControl1.Controls.Add(Me.tabPerks3)
        Me.TabControl1.Controls.Add(Me.tabPerks4)
        Me.TabControl1.Controls.Add(Me.tabPerks5)
        Me.TabControl1.Controls.Add(Me.tabStars)
        Me.TabControl1.Controls.Add(Me.tabAwards)
        Me.TabControl1.Location = New System.Drawing.Point(12, 232)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(511, 128)
        Me.TabControl1.TabIndex = 14
        '
        'tabPerks1
        '
        Me.tabPerks1.Controls.Add(Me.chkTagFlagging4)
        Me.tabPerks1.Controls.Add(Me.chkTagFlagging2)
        Me.tabPerks1.Controls.Add(Me.chkTagFlagging3)
        Me.tabPerks1.Controls.Add(Me.chkTagFlagging1)
        Me.tabPerks1.Controls.Add(Me.lblPerksDescription)
        Me.tabPerks1.Controls.Add(Me.chkMorePages)
        Me.tabPerks1.Controls.Add(Me.chkLotsPages)
        Me.tabPerks1.Controls.Add(Me.chkTooManyPages)
        Me.tabPerks1.Controls.Add(Me.chkBigPicture)
        Me.tabPerks1.Controls.Add(Me.chkStrongLove)
        Me.tabPerks1.Controls.Add(Me.chkStrongerLove)
        Me.tabPerks1.Controls.Add(Me.chkStrongestLove)
        Me.tabPerks1.Controls.Add(Me.chkAdsBeGone)
        Me.tabPerks1.Location = New System.Drawing.Point(4, 22)
        Me.tabPerks1.Name = "tabPerks1"
        Me.tabPerks1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPerks1.Size = New System.Drawing.Size(503, 102)
        Me.tabPerks1.TabIndex = 0
        Me.tabPerks1.Text = "Perks 1"
        Me.tabPerks1.UseVisualStyleBackColor = True
        '
        'lblPerksDescription
        '
        Me.lblPerksDescription.AutoSize = True
        Me.lblPerksDescription.Location = New System.Drawing.Point(180, 3)
        Me.lblPerksDescription.Name = "lblPerksDescription"
        Me.lblPerksDescription.Size = New System.Drawing.Size(152, 13)
        Me.lblPerksDescription.TabIndex = 14
        Me.lblPerksDescription.Text = "Select the perks you so desire."
        '
        'tabPerks2
        '
        Me.tabPerks2.Controls.Add(Me.chkPageEn7)
        Me.tabPerks2.Controls.Add(Me.chkPageEn6)
        Me.tabPerks2.Controls.Add(Me.chkPageEn5)
        Me.tabPerks2.Controls.Add(Me.chkPageEn4)
        Me.tabPerks2.Controls.Add(Me.chkThumbsUp)
        Me.tabPerks2.Controls.Add(Me.chkPageEn3)
        Me.tabPerks2.Controls.Add(Me.chkPageEn2)
        Me.tabPerks2.Controls.Add(Me.chkPageEn1)
        Me.tabPerks2.Controls.Add(Me.chkAllThumbs)
        Me.tabPerks2.Controls.Add(Me.chkWhiteAura)
        Me.tabPerks2.Controls.Add(Me.chkBlackAura)
        Me.tabPerks2.Controls.Add(Me.Label1)
        Me.tabPerks2.Controls.Add(Me.chkRainbow)
        Me.tabPerks2.Location = New System.Drawing.Point(4, 22)
        Me.tabPerks2.Name = "tabPerks2"
        Me.tabPerks2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPerks2.Size = New System.Drawing.Size(503, 102)
        Me.tabPerks2.TabIndex = 1
        Me.tabPerks2.Text = "Perks 2"
        Me.tabPerks2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(180, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Select the perks you so desire."
        '
        'tabPerks3
        '
        Me.tabPerks3.Controls.Add(Me.Label5)
        Me.tabPerks3.Controls.Add(Me.chkStockOptions)
        Me.tabPerks3.Controls.Add(Me.chkMasterMiser)
        Me.tabPerks3.Controls.Add(Me.chkFrugality)
        Me.tabPerks3.Controls.Add(Me.chkQuick)
        Me.tabPerks3.Controls.Add(Me.chkShortSeller)
        Me.tabPerks3.Controls.Add(Me.chkCyberBrain)
        Me.tabPerks3.Controls.Add(Me.chkLearningChip)
        Me.tabPerks3.Controls.Add(Me.chkMentats)
        Me.tabPerks3.Controls.Add(Me.chkPennyPincher)
        Me.tabPerks3.Controls.Add(Me.chkThinkingCap)
        Me.tabPerks3.Controls.Add(Me.chkDisciplined)
        Me.tabPerks3.Controls.Add(Me.chkOrganizedMind)
        Me.tabPerks3.Location = New System.Drawing.Point(4, 22)
        Me.tabPerks3.Name = "tabPerks3"
        Me.tabPerks3.Size = New System.Drawing.Size(503, 102)
        Me.tabPerks3.TabIndex = 6
        Me.tabPerks3.Text = "Perks 3"
        Me.tabPerks3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(180, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Select the perks you so desire."
        '
        'tabPerks4
        '
        Me.tabPerks4.Controls.Add(Me.chkCrystarium2)
        Me.tabPerks4.Controls.Add(Me.chkCrystarium1)
        Me.tabPerks4.Controls.Add(Me.chkInnateA5)
        Me.tabPerks4.Controls.Add(Me.chkInnateA4)
        Me.tabPerks4.Controls.Add(Me.chkInnateA3)
        Me.tabPerks4.Controls.Add(Me.chkInnateA2)
        Me.tabPerks4.Controls.Add(Me.chkGoldenHandshake)
        Me.tabPerks4.Controls.Add(Me.chkInnateA1)
        Me.tabPerks4.Controls.Add(Me.chkNirvana)
        Me.tabPerks4.Controls.Add(Me.chkFreedSpirit)
        Me.tabPerks4.Controls.Add(Me.chkMeditation)
        Me.tabPerks4.Controls.Add(Me.chkStoism)
        Me.tabPerks4.Controls.Add(Me.Label2)
        Me.tabPerks4.Location = New System.Drawing.Point(4, 22)
        Me.tabPerks4.Name = "tabPerks4"
        Me.tabPerks4.Size = New System.Drawing.Size(503, 102)
        Me.tabPerks4.TabIndex = 2
        Me.tabPerks4.Text = "Perks 4"
        Me.tabPerks4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(180, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Select the perks you so desire."
        '
        'tabPerks5
        '
        Me.tabPerks5.Controls.Add(Me.chkCrystarium3)
        Me.tabPerks5.Controls.Add(Me.chkAttunedGrace)
        Me.tabPerks5.Controls.Add(Me.chkAttunedKnowledge)
        Me.tabPerks5.Controls.Add(Me.chkFreeDust)
        Me.tabPerks5.Controls.Add(Me.chkGoldenCompasses)
        Me.tabPerks5.Controls.Add(Me.chkDaemon)
        Me.tabPerks5.Controls.Add(Me.chkParadiseLost)
        Me.tabPerks5.Controls.Add(Me.numCustom)
        Me.tabPerks5.Controls.Add(Me.lblCustom)
        Me.tabPerks5.Controls.Add(Me.Label4)
        Me.tabPerks5.Location = New System.Drawing.Point(4, 22)
        Me.tabPerks5.Name = "tabPerks5"
        Me.tabPerks5.Size = New System.Drawing.Size(503, 102)
        Me.tabPerks5.TabIndex = 4
        Me.tabPerks5.Text = "Perks 5"
        Me.tabPerks5.UseVisualStyleBackColor = True
        '
        'lblCustom
        '
        Me.lblCustom.AutoSize = True
        Me.lblCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustom.Location = New System.Drawing.Point(3, 77)
        Me.lblCustom.Name = "lblCustom"
        Me.lblCustom.Size = New System.Drawing.Size(52, 13)
        Me.lblCustom.TabIndex = 2
        Me.lblCustom.Text = "Custom:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(180, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Select the perks you so desire."
        '
        'tabStars
        '
        Me.tabStars.Controls.Add(Me.chkCatgirl)
        Me.tabStars.Controls.Add(Me.picCatgirl)
        Me.tabStars.Controls.Add(Me.picSeptua)
        Me.tabStars.Controls.Add(Me.chkSeptua)
        Me.tabStars.Controls.Add(Me.Label3)
        Me.tabStars.Controls.Add(Me.chkTriStar)
        Me.tabStars.Controls.Add(Me.picTriStar)
        Me.tabStars.Controls.Add(Me.chkQuint)
        Me.tabStars.Controls.Add(Me.picQuintStar)
        Me.tabStars.Controls.Add(Me.picGold)
        Me.tabStars.Controls.Add(Me.chkGold)
        Me.tabStars.Location = New System.Drawing.Point(4, 22)
        Me.tabStars.Name = "tabStars"
        Me.tabStars.Size = New System.Drawing.Size(503, 102)
        Me.tabStars.TabIndex = 3
        Me.tabStars.Text = "Stars"
        Me.tabStars.UseVisualStyleBackColor = True
        '
        'chkCatgirl
        '
        Me.chkCatgirl.AutoSize = True
        Me.chkCatgirl.Location = New System.Drawing.Point(162, 67)
        Me.chkCatgirl.Name = "chkCatgirl"
        Me.chkCatgirl.Size = New System.Drawing.Size(55, 17)
        Me.chkCatgirl.TabIndex = 52
        Me.chkCatgirl.Text = "Catgirl"
        Me.chkCatgirl.UseVisualStyleBackColor = True
        '
        'picCatgirl
        '
        Me.picCatgirl.Image = My.Resources.Resources.catgirl
        Me.picCatgirl.Location = New System.Drawing.Point(6, 67)
        Me.picCatgirl.Name = "picCatgirl"
        Me.picCatgirl.Size = New System.Drawing.Size(150, 26)
        Me.picCatgirl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCatgirl.TabIndex = 53
        Me.picCatgirl.TabStop = False
        '
        'picSeptua
        '
        Me.picSeptua.Image = My.Resources.Resources.septuastar
        Me.picSeptua.Location = New System.Drawing.Point(296, 26)
        Me.picSeptua.Name = "picSeptua"
        Me.picSeptua.Size = New System.Drawing.Size(55, 25)
        Me.picSeptua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSeptua.TabIndex = 51
        Me.picSeptua.TabStop = False
        '
        'chkSeptua
        '
        Me.chkSeptua.AutoSize = True
        Me.chkSeptua.Location = New System.Drawing.Point(357, 26)
        Me.chkSeptua.Name = "chkSeptua"
        Me.chkSeptua.Size = New System.Drawing.Size(60, 17)
        Me.chkSeptua.TabIndex = 50
        Me.chkSeptua.Text = "Septua"
        Me.chkSeptua.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(164, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Select the current Star you have, if any."
        '
        'chkTriStar
        '
        Me.chkTriStar.AutoSize = True
        Me.chkTriStar.Location = New System.Drawing.Point(132, 26)
        Me.chkTriStar.Name = "chkTriStar"
        Me.chkTriStar.Size = New System.Drawing.Size(38, 17)
        Me.chkTriStar.TabIndex = 1
        Me.chkTriStar.Text = "Tri"
        Me.chkTriStar.UseVisualStyleBackColor = True
        '
        'picTriStar
        '
        Me.picTriStar.Image = My.Resources.Resources.tristar
        Me.picTriStar.Location = New System.Drawing.Point(101, 26)
        Me.picTriStar.Name = "picTriStar"
        Me.picTriStar.Size = New System.Drawing.Size(25, 25)
        Me.picTriStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTriStar.TabIndex = 49
        Me.picTriStar.TabStop = False
        '
        'chkQuint
        '
        Me.chkQuint.AutoSize = True
        Me.chkQuint.Location = New System.Drawing.Point(223, 26)
        Me.chkQuint.Name = "chkQuint"
        Me.chkQuint.Size = New System.Drawing.Size(51, 17)
        Me.chkQuint.TabIndex = 2
        Me.chkQuint.Text = "Quint"
        Me.chkQuint.UseVisualStyleBackColor = True
        '
        'picQuintStar
        '
        Me.picQuintStar.Image = My.Resources.Resources.quintstar
        Me.picQuintStar.Location = New System.Drawing.Point(192, 26)
        Me.picQuintStar.Name = "picQuintStar"
        Me.picQuintStar.Size = New System.Drawing.Size(25, 25)
        Me.picQuintStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picQuintStar.TabIndex = 48
        Me.picQuintStar.TabStop = False
        '
        'picGold
        '
        Me.picGold.Image = My.Resources.Resources.element_Gold
        Me.picGold.Location = New System.Drawing.Point(5, 26)
        Me.picGold.Name = "picGold"
        Me.picGold.Size = New System.Drawing.Size(25, 31)
        Me.picGold.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGold.TabIndex = 47
        Me.picGold.TabStop = False
        '
        'chkGold
        '
        Me.chkGold.AutoSize = True
        Me.chkGold.Location = New System.Drawing.Point(36, 26)
        Me.chkGold.Name = "chkGold"
        Me.chkGold.Size = New System.Drawing.Size(48, 17)
        Me.chkGold.TabIndex = 0
        Me.chkGold.Text = "Gold"
        Me.chkGold.UseVisualStyleBackColor = True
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
        Me.tabAwards.Controls.Add(Me.lblAwardDescription)
        Me.tabAwards.Controls.Add(Me.picTwin)
        Me.tabAwards.Controls.Add(Me.picDull)
        Me.tabAwards.Controls.Add(Me.chkTwin)
        Me.tabAwards.Controls.Add(Me.chkDull)
        Me.tabAwards.Location = New System.Drawing.Point(4, 22)
        Me.tabAwards.Name = "tabAwards"
        Me.tabAwards.Size = New System.Drawing.Size(503, 102)
        Me.tabAwards.TabIndex = 5
        Me.tabAwards.Text = "Awards"
        Me.tabAwards.UseVisualStyleBackColor = True
        '
        'chkSnowflakeEsteem
        '
        Me.chkSnowflakeEsteem.AutoSize = True
        Me.chkSnowflakeEsteem.Location = New System.Drawing.Point(223, 65)
        Me.chkSnowflakeEsteem.Name = "chkSnowflakeEsteem"
        Me.chkSnowflakeEsteem.Size = New System.Drawing.Size(61, 17)
        Me.chkSnowflakeEsteem.TabIndex = 59
        Me.chkSnowflakeEsteem.Text = "Esteem"
        Me.chkSnowflakeEsteem.UseVisualStyleBackColor = True
        '
        'chkSnowflakePride
        '
        Me.chkSnowflakePride.AutoSize = True
        Me.chkSnowflakePride.Location = New System.Drawing.Point(132, 65)
        Me.chkSnowflakePride.Name = "chkSnowflakePride"
        Me.chkSnowflakePride.Size = New System.Drawing.Size(50, 17)
        Me.chkSnowflakePride.TabIndex = 58
        Me.chkSnowflakePride.Text = "Pride"
        Me.chkSnowflakePride.UseVisualStyleBackColor = True
        '
        'chkSnowflakeHand
        '
        Me.chkSnowflakeHand.AutoSize = True
        Me.chkSnowflakeHand.Location = New System.Drawing.Point(36, 65)
        Me.chkSnowflakeHand.Name = "chkSnowflakeHand"
        Me.chkSnowflakeHand.Size = New System.Drawing.Size(52, 17)
        Me.chkSnowflakeHand.TabIndex = 57
        Me.chkSnowflakeHand.Text = "Hand"
        Me.chkSnowflakeHand.UseVisualStyleBackColor = True
        '
        'picSnowflakeEsteem
        '
        Me.picSnowflakeEsteem.Image = My.Resources.Resources.Snowflake_Esteem
        Me.picSnowflakeEsteem.Location = New System.Drawing.Point(192, 65)
        Me.picSnowflakeEsteem.Name = "picSnowflakeEsteem"
        Me.picSnowflakeEsteem.Size = New System.Drawing.Size(25, 25)
        Me.picSnowflakeEsteem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSnowflakeEsteem.TabIndex = 56
        Me.picSnowflakeEsteem.TabStop = False
        '
        'picSnowflakePride
        '
        Me.picSnowflakePride.Image = My.Resources.Resources.Snowflake_Pride
        Me.picSnowflakePride.Location = New System.Drawing.Point(101, 65)
        Me.picSnowflakePride.Name = "picSnowflakePride"
        Me.picSnowflakePride.Size = New System.Drawing.Size(25, 25)
        Me.picSnowflakePride.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSnowflakePride.TabIndex = 55
        Me.picSnowflakePride.TabStop = False
        '
        'picSnowflakeHand
        '
        Me.picSnowflakeHand.Image = My.Resources.Resources.Snowflake_Hand
        Me.picSnowflakeHand.Location = New System.Drawing.Point(5, 65)
        Me.picSnowflakeHand.Name = "picSnowflakeHand"
        Me.picSnowflakeHand.Size = New System.Drawing.Size(25, 25)
        Me.picSnowflakeHand.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSnowflakeHand.TabIndex = 54
        Me.picSnowflakeHand.TabStop = False
        '
        'chkPurpleCrystal
        '
        Me.chkPurpleCrystal.AutoSize = True
        Me.chkPurpleCrystal.Location = New System.Drawing.Point(421, 26)
        Me.chkPurpleCrystal.Name = "chkPurpleCrystal"
        Me.chkPurpleCrystal.Size = New System.Drawing.Size(56, 17)
        Me.chkPurpleCrystal.TabIndex = 53
        Me.chkPurpleCrystal.Text = "Purple"
        Me.chkPurpleCrystal.UseVisualStyleBackColor = True
        '
        'chkBlueCrystal
        '
        Me.chkBlueCrystal.AutoSize = True
        Me.chkBlueCrystal.Location = New System.Drawing.Point(327, 26)
        Me.chkBlueCrystal.Name = "chkBlueCrystal"
        Me.chkBlueCrystal.Size = New System.Drawing.Size(47, 17)
        Me.chkBlueCrystal.TabIndex = 52
        Me.chkBlueCrystal.Text = "Blue"
        Me.chkBlueCrystal.UseVisualStyleBackColor = True
        '
        'chkYellowCrystal
        '
        Me.chkYellowCrystal.AutoSize = True
        Me.chkYellowCrystal.Location = New System.Drawing.Point(223, 26)
        Me.chkYellowCrystal.Name = "chkYellowCrystal"
        Me.chkYellowCrystal.Size = New System.Drawing.Size(57, 17)
        Me.chkYellowCrystal.TabIndex = 51
        Me.chkYellowCrystal.Text = "Yellow"
        Me.chkYellowCrystal.UseVisualStyleBackColor = True
        '
        'picPurpleCrystal
        '
        Me.picPurpleCrystal.Image = My.Resources.Resources.gemstone_purple
        Me.picPurpleCrystal.Location = New System.Drawing.Point(390, 26)
        Me.picPurpleCrystal.Name = "picPurpleCrystal"
        Me.picPurpleCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picPurpleCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPurpleCrystal.TabIndex = 50
        Me.picPurpleCrystal.TabStop = False
        '
        'picBlueCrystal
        '
        Me.picBlueCrystal.Image = My.Resources.Resources.gemstone_blue
        Me.picBlueCrystal.Location = New System.Drawing.Point(296, 26)
        Me.picBlueCrystal.Name = "picBlueCrystal"
        Me.picBlueCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picBlueCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBlueCrystal.TabIndex = 49
        Me.picBlueCrystal.TabStop = False
        '
        'picYellowCrystal
        '
        Me.picYellowCrystal.Image = My.Resources.Resources.gemstone_yellow
        Me.picYellowCrystal.Location = New System.Drawing.Point(192, 26)
        Me.picYellowCrystal.Name = "picYellowCrystal"
        Me.picYellowCrystal.Size = New System.Drawing.Size(25, 25)
        Me.picYellowCrystal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picYellowCrystal.TabIndex = 48
        Me.picYellowCrystal.TabStop = False
        '
        'lblAwardDescription
        '
        Me.lblAwardDescription.AutoSize = True
        Me.lblAwardDescription.Location = New System.Drawing.Point(164, 5)
        Me.lblAwardDescription.Name = "lblAwardDescription"
        Me.lblAwardDescription.Size = New System.Drawing.Size(174, 13)
        Me.lblAwardDescription.TabIndex = 40
        Me.lblAwardDescription.Text = "Select the Awards you have, if any."
        '
        'picTwin
        '
        Me.picTwin.Image = My.Resources.Resources.tjewel
        Me.picTwin.Location = New System.Drawing.Point(5, 26)
        Me.picTwin.Name = "picTwin"
        Me.picTwin.Size = New System.Drawing.Size(25, 25)
        Me.picTwin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTwin.TabIndex = 38
        Me.picTwin.TabStop = False
        '
        'picDull
        '
        Me.picDull.Image = My.Resources.Resources.dgem
        Me.picDull.Location = New System.Drawing.Point(101, 26)
        Me.picDull.Name = "picDull"
        Me.picDull.Size = New System.Drawing.Size(25, 25)
        Me.picDull.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDull.TabIndex = 39
        Me.picDull.TabStop = False
        '
        'chkTwin
        '
        Me.chkTwin.AutoSize = True
        Me.chkTwin.Location = New System.Drawing.Point(36, 26)
        Me.chkTwin.Name = "chkTwin"
        Me.chkTwin.Size = New System.Drawing.Size(49, 17)
        Me.chkTwin.TabIndex = 35
        Me.chkTwin.Text = "Twin"
        Me.chkTwin.UseVisualStyleBackColor = True
        '
        'chkDull
        '
        Me.chkDull.AutoSize = True
        Me.chkDull.Location = New System.Drawing.Point(132, 26)
        Me.chkDull.Name = "chkDull"
        Me.chkDull.Size = New System.Drawing.Size(44, 17)
        Me.chkDull.TabIndex = 36
        Me.chkDull.Text = "Dull"
        Me.chkDull.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClear.Location = New System.Drawing.Point(450, 366)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(13, 366)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpAdopt
        '
        Me.grpAdopt.Controls.Add(Me.txtRateAdopt)
        Me.grpAdopt.Controls.Add(Me.numSlots)
        Me.grpAdopt.Controls.Add(Me.lblRateAdopt)
        Me.grpAdopt.Controls.Add(Me.lblNumSlots)
        Me.grpAdopt.Location = New System.Drawing.Point(361, 120)
        Me.grpAdopt.Name = "grpAdopt"
        Me.grpAdopt.Size = New System.Drawing.Size(162, 106)
        Me.grpAdopt.TabIndex = 13
        Me.grpAdopt.TabStop = False
        Me.grpAdopt.Text = "Adopt-a-Server"
        '
        'grpServer2
        '
        Me.grpServer2.Controls.Add(Me.lblHours2)
        Me.grpServer2.Controls.Add(Me.numHours2)
        Me.grpServer2.Controls.Add(Me.txtRate2)
        Me.grpServer2.Controls.Add(Me.numSpeed2)
        Me.grpServer2.Controls.Add(Me.lblRate2)
        Me.grpServer2.Controls.Add(Me.lblSpeed2)
        Me.grpServer2.Location = New System.Drawing.Point(361, 12)
        Me.grpServer2.Name = "grpServer2"
        Me.grpServer2.Size = New System.Drawing.Size(162, 102)
        Me.grpServer2.TabIndex = 11
        Me.grpServer2.TabStop = False
        Me.grpServer2.Text = "H@H Server 2"
        '
        'grpServer3
        '
        Me.grpServer3.Controls.Add(Me.lblHours3)
        Me.grpServer3.Controls.Add(Me.numHours3)
        Me.grpServer3.Controls.Add(Me.txtRate3)
        Me.grpServer3.Controls.Add(Me.numSpeed3)
        Me.grpServer3.Controls.Add(Me.lblRate3)
        Me.grpServer3.Controls.Add(Me.lblSpeed3)
        Me.grpServer3.Location = New System.Drawing.Point(193, 120)
        Me.grpServer3.Name = "grpServer3"
        Me.grpServer3.Size = New System.Drawing.Size(162, 106)
        Me.grpServer3.TabIndex = 12
        Me.grpServer3.TabStop = False
        Me.grpServer3.Text = "H@H Server 3"
        '
        'grpServer1
        '
        Me.grpServer1.Controls.Add(Me.lblHours1)
        Me.grpServer1.Controls.Add(Me.numHours1)
        Me.grpServer1.Controls.Add(Me.txtRate1)
        Me.grpServer1.Controls.Add(Me.numSpeed1)
        Me.grpServer1.Controls.Add(Me.lblRate1)
        Me.grpServer1.Controls.Add(Me.lblSpeed1)
        Me.grpServer1.Location = New System.Drawing.Point(193, 12)
        Me.grpServer1.Name = "grpServer1"
        Me.grpServer1.Size = New System.Drawing.Size(162, 102)
        Me.grpServer1.TabIndex = 10
        Me.grpServer1.TabStop = False
        Me.grpServer1.Text = "H@H Server 1"
        '
        'grpHath
        '
        Me.grpHath.Controls.Add(Me.txtTime)
        Me.grpHath.Controls.Add(Me.txtTotalRate)
        Me.grpHath.Controls.Add(Me.lblTime)
        Me.grpHath.Controls.Add(Me.lblRate)
        Me.grpHath.Controls.Add(Me.txtNeededHath)
        Me.grpHath.Controls.Add(Me.txtDesiredHath)
        Me.grpHath.Controls.Add(Me.numCurrentHath)
        Me.grpHath.Controls.Add(Me.lblNeeded)
        Me.grpHath.Controls.Add(Me.lblDesired)
        Me.grpHath.Controls.Add(Me.lblCurrentHath)
        Me.grpHath.Location = New System.Drawing.Point(12, 12)
        Me.grpHath.Name = "grpHath"
        Me.grpHath.Size = New System.Drawing.Size(175, 214)
        Me.grpHath.TabIndex = 9
        Me.grpHath.TabStop = False
        Me.grpHath.Text = "Hath"
        '
        'txtNeededHath
        '
        Me.txtNeededHath.Location = New System.Drawing.Point(66, 145)
        Me.txtNeededHath.Name = "txtNeededHath"
        Me.txtNeededHath.ReadOnly = True
        Me.txtNeededHath.Size = New System.Drawing.Size(94, 20)
        Me.txtNeededHath.TabIndex = 7
        Me.txtNeededHath.TabStop = False
        Me.txtNeededHath.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDesiredHath
        '
        Me.txtDesiredHath.Location = New System.Drawing.Point(66, 103)
        Me.txtDesiredHath.Name = "txtDesiredHath"
        Me.txtDesiredHath.ReadOnly = True
        Me.txtDesiredHath.Size = New System.Drawing.Size(94, 20)
        Me.txtDesiredHath.TabIndex = 5
        Me.txtDesiredHath.TabStop = False
        Me.txtDesiredHath.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numCurrentHath
        '
        Me.numCurrentHath.DecimalPlaces = 2
        Me.numCurrentHath.Location = New System.Drawing.Point(66, 19)
        Me.numCurrentHath.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numCurrentHath.Name = "numCurrentHath"
        Me.numCurrentHath.Size = New System.Drawing.Size(94, 20)
        Me.numCurrentHath.TabIndex = 1
        Me.numCurrentHath.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNeeded
        '
        Me.lblNeeded.AutoSize = True
        Me.lblNeeded.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNeeded.Location = New System.Drawing.Point(6, 148)
        Me.lblNeeded.Name = "lblNeeded"
        Me.lblNeeded.Size = New System.Drawing.Size(51, 13)
        Me.lblNeeded.TabIndex = 6
        Me.lblNeeded.Text = "Needed"
        '
        'lblDesired
        '
        Me.lblDesired.AutoSize = True
        Me.lblDesired.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesired.Location = New System.Drawing.Point(6, 103)
        Me.lblDesired.Name = "lblDesired"
        Me.lblDesired.Size = New System.Drawing.Size(50, 13)
        Me.lblDesired.TabIndex = 4
        Me.lblDesired.Text = "Desired"
        '
        'lblCurrentHath
        '
        Me.lblCurrentHath.AutoSize = True
        Me.lblCurrentHath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentHath.Location = New System.Drawing.Point(6, 21)
        Me.lblCurrentHath.Name = "lblCurrentHath"
        Me.lblCurrentHath.Size = New System.Drawing.Size(48, 13)
        Me.lblCurrentHath.TabIndex = 0
        Me.lblCurrentHath.Text = "Current"
        '
        'chkInnateA5
        '
        Me.chkInnateA5.AutoSize = True
        Me.chkInnateA5.Location = New System.Drawing.Point(114, 76)
        Me.chkInnateA5.Name = "chkInnateA5"
        Me.chkInnateA5.Size = New System.Drawing.Size(103, 17)
        Me.chkInnateA5.TabIndex = 12
        Me.chkInnateA5.Tag = "1000"
        Me.chkInnateA5.Text = "Innate Arcana V"
        Me.ToolTips.SetToolTip(Me.chkInnateA5, "Unlocks a fith auto-cast slot, and reduces total upkeep by 60%." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You need the Innate Arca" & _
                "na IV Hath Perk to activate this perk.")
        Me.chkInnateA5.UseVisualStyleBackColor = True
        '
        'chkCrystarium1
        '
        Me.chkCrystarium1.AutoSize = True
        Me.chkCrystarium1.Location = New System.Drawing.Point(225, 76)
        Me.chkCrystarium1.Name = "chkCrystarium1"
        Me.chkCrystarium1.Size = New System.Drawing.Size(80, 17)
        Me.chkCrystarium1.TabIndex = 13
        Me.chkCrystarium1.Tag = "250"
        Me.chkCrystarium1.Text = "Crystarium I"
        Me.ToolTips.SetToolTip(Me.chkCrystarium1, "Whenever a monster drops a crystal in the HentaiVerse," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you will receive an additional bonus cr" & _
                "ystal.")
        Me.chkCrystarium1.UseVisualStyleBackColor = True
        '
        'chkCrystarium2
        '
        Me.chkCrystarium2.AutoSize = True
        Me.chkCrystarium2.Location = New System.Drawing.Point(351, 76)
        Me.chkCrystarium2.Name = "chkCrystarium2"
        Me.chkCrystarium2.Size = New System.Drawing.Size(83, 17)
        Me.chkCrystarium2.TabIndex = 14
        Me.chkCrystarium2.Tag = "500"
        Me.chkCrystarium2.Text = "Crystarium II"
        Me.ToolTips.SetToolTip(Me.chkCrystarium2, "Whenever a monster drops a crystal in the HentaiVerse," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you will receive an additional bonus cr" & _
                "ystal.")
        Me.chkCrystarium2.UseVisualStyleBackColor = True
        '
        'chkCrystarium3
        '
        Me.chkCrystarium3.AutoSize = True
        Me.chkCrystarium3.Location = New System.Drawing.Point(6, 28)
        Me.chkCrystarium3.Name = "chkCrystarium3"
        Me.chkCrystarium3.Size = New System.Drawing.Size(86, 17)
        Me.chkCrystarium3.TabIndex = 31
        Me.chkCrystarium3.Tag = "1000"
        Me.chkCrystarium3.Text = "Crystarium III"
        Me.ToolTips.SetToolTip(Me.chkCrystarium3, "Whenever a monster drops a crystal in the HentaiVerse," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you will receive an additional bonus cr" & _
                "ystal.")
        Me.chkCrystarium3.UseVisualStyleBackColor = True
        '
        'frmHath
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(537, 401)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpAdopt)
        Me.Controls.Add(Me.grpServer2)
        Me.Controls.Add(Me.grpServer3)
        Me.Controls.Add(Me.grpServer1)
        Me.Controls.Add(Me.grpHath)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmHath"
        Me.Text = "Hath Tool"
        CType(Me.numCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSlots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHours2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpeed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHours3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpeed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHours1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpeed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabPerks1.ResumeLayout(False)
        Me.tabPerks1.PerformLayout()
        Me.tabPerks2.ResumeLayout(False)
        Me.tabPerks2.PerformLayout()
        Me.tabPerks3.ResumeLayout(False)
        Me.tabPerks3.PerformLayout()
        Me.tabPerks4.ResumeLayout(False)
        Me.tabPerks4.PerformLayout()
        Me.tabPerks5.ResumeLayout(False)
        Me.tabPerks5.PerformLayout()
        Me.tabStars.ResumeLayout(False)
        Me.tabStars.PerformLayout()
        CType(Me.picCatgirl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSeptua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTriStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuintStar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAwards.ResumeLayout(False)
        Me.tabAwards.PerformLayout()
        CType(Me.picSnowflakeEsteem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSnowflakePride, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSnowflakeHand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPurpleCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBlueCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYellowCrystal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTwin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDull, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdopt.ResumeLayout(False)
        Me.grpAdopt.PerformLayout()
        Me.grpServer2.ResumeLayout(False)
        Me.grpServer2.PerformLayout()
        Me.grpServer3.ResumeLayout(False)
        Me.grpServer3.PerformLayout()
        Me.grpServer1.ResumeLayout(False)
        Me.grpServer1.PerformLayout()
        Me.grpHath.ResumeLayout(False)
        Me.grpHath.PerformLayout()
        CType(Me.numCurrentHath, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#Region " Windows Form Designer generated code "

    Friend WithEvents chkInnateA2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateA1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkNirvana As System.Windows.Forms.CheckBox
    Friend WithEvents chkFreedSpirit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMeditation As System.Windows.Forms.CheckBox
    Friend WithEvents chkStoism As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabPerks5 As System.Windows.Forms.TabPage
    Friend WithEvents chkAttunedKnowledge As System.Windows.Forms.CheckBox
    Friend WithEvents chkFreeDust As System.Windows.Forms.CheckBox
    Friend WithEvents chkGoldenCompasses As System.Windows.Forms.CheckBox
    Friend WithEvents chkParadiseLost As System.Windows.Forms.CheckBox
    Friend WithEvents numCustom As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCustom As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tabStars As System.Windows.Forms.TabPage
    Friend WithEvents chkCatgirl As System.Windows.Forms.CheckBox
    Friend WithEvents picCatgirl As System.Windows.Forms.PictureBox
    Friend WithEvents picSeptua As System.Windows.Forms.PictureBox
    Friend WithEvents chkSeptua As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkTriStar As System.Windows.Forms.CheckBox
    Friend WithEvents picTriStar As System.Windows.Forms.PictureBox
    Friend WithEvents chkQuint As System.Windows.Forms.CheckBox
    Friend WithEvents picQuintStar As System.Windows.Forms.PictureBox
    Friend WithEvents picGold As System.Windows.Forms.PictureBox
    Friend WithEvents chkGold As System.Windows.Forms.CheckBox
    Friend WithEvents tabAwards As System.Windows.Forms.TabPage
    Friend WithEvents lblAwardDescription As System.Windows.Forms.Label
    Friend WithEvents picTwin As System.Windows.Forms.PictureBox
    Friend WithEvents picDull As System.Windows.Forms.PictureBox
    Friend WithEvents chkTwin As System.Windows.Forms.CheckBox
    Friend WithEvents chkDull As System.Windows.Forms.CheckBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpAdopt As System.Windows.Forms.GroupBox
    Friend WithEvents txtRateAdopt As System.Windows.Forms.TextBox
    Friend WithEvents numSlots As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRateAdopt As System.Windows.Forms.Label
    Friend WithEvents lblNumSlots As System.Windows.Forms.Label
    Friend WithEvents grpServer2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHours2 As System.Windows.Forms.Label
    Friend WithEvents numHours2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRate2 As System.Windows.Forms.TextBox
    Friend WithEvents numSpeed2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRate2 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed2 As System.Windows.Forms.Label
    Friend WithEvents grpServer3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHours3 As System.Windows.Forms.Label
    Friend WithEvents numHours3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRate3 As System.Windows.Forms.TextBox
    Friend WithEvents numSpeed3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRate3 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed3 As System.Windows.Forms.Label
    Friend WithEvents grpServer1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHours1 As System.Windows.Forms.Label
    Friend WithEvents numHours1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRate1 As System.Windows.Forms.TextBox
#End Region
End Class
