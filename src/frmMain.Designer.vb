<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnHVTool = New System.Windows.Forms.Button()
        Me.btnEHTrack = New System.Windows.Forms.Button()
        Me.btnRegen = New System.Windows.Forms.Button()
        Me.btnHathCalc = New System.Windows.Forms.Button()
        Me.btnTraining = New System.Windows.Forms.Button()
        Me.btnKarma = New System.Windows.Forms.Button()
        Me.btnGPcalc = New System.Windows.Forms.Button()
        Me.btnMyProfile = New System.Windows.Forms.Button()
        Me.cmsTrayIcon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmShowProgram = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRestartTimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmStopTimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.nfiMain = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.HVTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.menuApplication = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuMyProfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuHVBattleTimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuRefreshSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSaveNow = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSaveSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuBackupSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuRecoverSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuAdditionalOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuDocumentation = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuCheckforUpdates = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerRegenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.grpToolSel = New System.Windows.Forms.GroupBox()
        Me.lblHVTimer = New System.Windows.Forms.Label()
        Me.lblRandomEncounterLabel = New System.Windows.Forms.Label()
        Me.grpProfileSummary = New System.Windows.Forms.GroupBox()
        Me.lblMiscLimit = New System.Windows.Forms.Label()
        Me.lblMiscLimitTitle = New System.Windows.Forms.Label()
        Me.lblPowerBonus = New System.Windows.Forms.Label()
        Me.lblPowerBaseBonus = New System.Windows.Forms.Label()
        Me.lblCreditBonus = New System.Windows.Forms.Label()
        Me.lblEXPBonus = New System.Windows.Forms.Label()
        Me.lblDaysRegistered = New System.Windows.Forms.Label()
        Me.lblLvl = New System.Windows.Forms.Label()
        Me.lblDOAND = New System.Windows.Forms.Label()
        Me.lblPowerBonusTitle = New System.Windows.Forms.Label()
        Me.lblPowerBaseBonusTitle = New System.Windows.Forms.Label()
        Me.lblDOANDTitle = New System.Windows.Forms.Label()
        Me.lblCreditBonusTitle = New System.Windows.Forms.Label()
        Me.lblEXPBonusTitle = New System.Windows.Forms.Label()
        Me.lblDaysRegisteredTitle = New System.Windows.Forms.Label()
        Me.lblLvlTitle = New System.Windows.Forms.Label()
        Me.saveFD = New System.Windows.Forms.SaveFileDialog()
        Me.openFD = New System.Windows.Forms.OpenFileDialog()
        Me.btnEXPCalc = New System.Windows.Forms.Button()
        Me.cmsTrayIcon.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.grpToolSel.SuspendLayout()
        Me.grpProfileSummary.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnHVTool
        '
        Me.btnHVTool.Location = New System.Drawing.Point(6, 106)
        Me.btnHVTool.Name = "btnHVTool"
        Me.btnHVTool.Size = New System.Drawing.Size(95, 23)
        Me.btnHVTool.TabIndex = 7
        Me.btnHVTool.Text = "HV Statistics"
        Me.ToolTips.SetToolTip(Me.btnHVTool, "Tool that allows you to calculate various statistics in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Hentai Ver" & _
                "se such as primary stats, item restores" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and hit chances.")
        Me.btnHVTool.UseVisualStyleBackColor = True
        '
        'btnEHTrack
        '
        Me.btnEHTrack.Location = New System.Drawing.Point(107, 77)
        Me.btnEHTrack.Name = "btnEHTrack"
        Me.btnEHTrack.Size = New System.Drawing.Size(95, 23)
        Me.btnEHTrack.TabIndex = 6
        Me.btnEHTrack.Text = "EH Tracker"
        Me.ToolTips.SetToolTip(Me.btnEHTrack, "Calculates how much GP you will gain from EH Tracker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from a single gallery.")
        Me.btnEHTrack.UseVisualStyleBackColor = True
        '
        'btnRegen
        '
        Me.btnRegen.Location = New System.Drawing.Point(6, 77)
        Me.btnRegen.Name = "btnRegen"
        Me.btnRegen.Size = New System.Drawing.Size(95, 23)
        Me.btnRegen.TabIndex = 4
        Me.btnRegen.Text = "Power Regen"
        Me.ToolTips.SetToolTip(Me.btnRegen, "Calculates the time to Regenerate Power.")
        Me.btnRegen.UseVisualStyleBackColor = True
        '
        'btnHathCalc
        '
        Me.btnHathCalc.Location = New System.Drawing.Point(107, 48)
        Me.btnHathCalc.Name = "btnHathCalc"
        Me.btnHathCalc.Size = New System.Drawing.Size(95, 23)
        Me.btnHathCalc.TabIndex = 3
        Me.btnHathCalc.Text = "Hath"
        Me.ToolTips.SetToolTip(Me.btnHathCalc, "Calculates HATH Generation and time required to get perks.")
        Me.btnHathCalc.UseVisualStyleBackColor = True
        '
        'btnTraining
        '
        Me.btnTraining.Location = New System.Drawing.Point(6, 48)
        Me.btnTraining.Name = "btnTraining"
        Me.btnTraining.Size = New System.Drawing.Size(95, 23)
        Me.btnTraining.TabIndex = 2
        Me.btnTraining.Text = "Training"
        Me.ToolTips.SetToolTip(Me.btnTraining, "Calculates cost and time to reach desired training levels.")
        Me.btnTraining.UseVisualStyleBackColor = True
        '
        'btnKarma
        '
        Me.btnKarma.Location = New System.Drawing.Point(107, 19)
        Me.btnKarma.Name = "btnKarma"
        Me.btnKarma.Size = New System.Drawing.Size(95, 23)
        Me.btnKarma.TabIndex = 1
        Me.btnKarma.Text = "Karma && Power"
        Me.ToolTips.SetToolTip(Me.btnKarma, "Calculates Karma Level and Power Level.")
        Me.btnKarma.UseVisualStyleBackColor = True
        '
        'btnGPcalc
        '
        Me.btnGPcalc.Location = New System.Drawing.Point(6, 19)
        Me.btnGPcalc.Name = "btnGPcalc"
        Me.btnGPcalc.Size = New System.Drawing.Size(95, 23)
        Me.btnGPcalc.TabIndex = 0
        Me.btnGPcalc.Text = "Credits && GP"
        Me.ToolTips.SetToolTip(Me.btnGPcalc, "Calculates Credit and GP Transactions.")
        Me.btnGPcalc.UseVisualStyleBackColor = True
        '
        'btnMyProfile
        '
        Me.btnMyProfile.Location = New System.Drawing.Point(150, 193)
        Me.btnMyProfile.Name = "btnMyProfile"
        Me.btnMyProfile.Size = New System.Drawing.Size(75, 23)
        Me.btnMyProfile.TabIndex = 8
        Me.btnMyProfile.Text = "My Profile"
        Me.ToolTips.SetToolTip(Me.btnMyProfile, "Stores many of your common settings and factors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for determining your EXP bonus.")
        Me.btnMyProfile.UseVisualStyleBackColor = True
        '
        'cmsTrayIcon
        '
        Me.cmsTrayIcon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmShowProgram, Me.tsmRestartTimer, Me.tsmStopTimer, Me.ToolStripSeparator5, Me.tsmExit})
        Me.cmsTrayIcon.Name = "cmsTrayIcon"
        Me.cmsTrayIcon.Size = New System.Drawing.Size(156, 98)
        '
        'tsmShowProgram
        '
        Me.tsmShowProgram.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmShowProgram.Name = "tsmShowProgram"
        Me.tsmShowProgram.Size = New System.Drawing.Size(155, 22)
        Me.tsmShowProgram.Text = "EH Calculator"
        '
        'tsmRestartTimer
        '
        Me.tsmRestartTimer.Name = "tsmRestartTimer"
        Me.tsmRestartTimer.Size = New System.Drawing.Size(155, 22)
        Me.tsmRestartTimer.Text = "Restart HV Timer"
        '
        'tsmStopTimer
        '
        Me.tsmStopTimer.Name = "tsmStopTimer"
        Me.tsmStopTimer.Size = New System.Drawing.Size(155, 22)
        Me.tsmStopTimer.Text = "Stop HV Timer"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(152, 6)
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(155, 22)
        Me.tsmExit.Text = "Exit"
        '
        'nfiMain
        '
        Me.nfiMain.ContextMenuStrip = Me.cmsTrayIcon
        Me.nfiMain.Text = "EH Calculator"
        Me.nfiMain.Visible = True
        '
        'HVTimer
        '
        Me.HVTimer.Interval = 1000
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuApplication, Me.menuOptions, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(474, 24)
        Me.MenuStrip.TabIndex = 1
        Me.MenuStrip.Text = "Menu"
        '
        'menuApplication
        '
        Me.menuApplication.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuMyProfile, Me.menuHVBattleTimer, Me.menuRefreshSummary, Me.ToolStripSeparator3, Me.menuExit})
        Me.menuApplication.Name = "menuApplication"
        Me.menuApplication.ShowShortcutKeys = False
        Me.menuApplication.Size = New System.Drawing.Size(71, 20)
        Me.menuApplication.Text = "&Application"
        '
        'menuMyProfile
        '
        Me.menuMyProfile.Name = "menuMyProfile"
        Me.menuMyProfile.Size = New System.Drawing.Size(178, 22)
        Me.menuMyProfile.Text = "My Profile"
        Me.menuMyProfile.ToolTipText = "Stores many of your common settings and factors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for determining your EXP bonus."
        '
        'menuHVBattleTimer
        '
        Me.menuHVBattleTimer.Name = "menuHVBattleTimer"
        Me.menuHVBattleTimer.Size = New System.Drawing.Size(178, 22)
        Me.menuHVBattleTimer.Text = "HV Battle Timer"
        Me.menuHVBattleTimer.ToolTipText = "Sets up a timer to notify you of your next random" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "encounter in the HentaiVerse"
        '
        'menuRefreshSummary
        '
        Me.menuRefreshSummary.Name = "menuRefreshSummary"
        Me.menuRefreshSummary.ShortcutKeyDisplayString = ""
        Me.menuRefreshSummary.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.menuRefreshSummary.Size = New System.Drawing.Size(178, 22)
        Me.menuRefreshSummary.Text = "Refresh Summary"
        Me.menuRefreshSummary.ToolTipText = "Reloads the Profile Summary on this Page"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(175, 6)
        '
        'menuExit
        '
        Me.menuExit.Name = "menuExit"
        Me.menuExit.Size = New System.Drawing.Size(178, 22)
        Me.menuExit.Text = "E&xit"
        Me.menuExit.ToolTipText = "Oyasuminasai!"
        '
        'menuOptions
        '
        Me.menuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuSaveNow, Me.menuSaveSettings, Me.menuClearSettings, Me.ToolStripSeparator4, Me.menuBackupSettings, Me.menuRecoverSettings, Me.ToolStripSeparator1, Me.menuAdditionalOptionsToolStripMenuItem})
        Me.menuOptions.Name = "menuOptions"
        Me.menuOptions.Size = New System.Drawing.Size(56, 20)
        Me.menuOptions.Text = "&Options"
        '
        'menuSaveNow
        '
        Me.menuSaveNow.Name = "menuSaveNow"
        Me.menuSaveNow.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.menuSaveNow.Size = New System.Drawing.Size(161, 22)
        Me.menuSaveNow.Text = "Save Now"
        '
        'menuSaveSettings
        '
        Me.menuSaveSettings.CheckOnClick = True
        Me.menuSaveSettings.Name = "menuSaveSettings"
        Me.menuSaveSettings.Size = New System.Drawing.Size(161, 22)
        Me.menuSaveSettings.Text = "Auto Save"
        Me.menuSaveSettings.ToolTipText = "Automatically Save Settings on Successful Exit"
        '
        'menuClearSettings
        '
        Me.menuClearSettings.Name = "menuClearSettings"
        Me.menuClearSettings.Size = New System.Drawing.Size(161, 22)
        Me.menuClearSettings.Text = "Clear Settings"
        Me.menuClearSettings.ToolTipText = "Clear all saved settings"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(158, 6)
        '
        'menuBackupSettings
        '
        Me.menuBackupSettings.Name = "menuBackupSettings"
        Me.menuBackupSettings.Size = New System.Drawing.Size(161, 22)
        Me.menuBackupSettings.Text = "Backup Settings"
        Me.menuBackupSettings.ToolTipText = "Allows you to backup settings to another location on your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hard disk."
        '
        'menuRecoverSettings
        '
        Me.menuRecoverSettings.Name = "menuRecoverSettings"
        Me.menuRecoverSettings.Size = New System.Drawing.Size(161, 22)
        Me.menuRecoverSettings.Text = "Recover Settings"
        Me.menuRecoverSettings.ToolTipText = "Allows to you recover settings that you had backed up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "previously."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(158, 6)
        '
        'menuAdditionalOptionsToolStripMenuItem
        '
        Me.menuAdditionalOptionsToolStripMenuItem.Name = "menuAdditionalOptionsToolStripMenuItem"
        Me.menuAdditionalOptionsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.menuAdditionalOptionsToolStripMenuItem.Text = "Additional Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuDocumentation, Me.menuAbout, Me.ToolStripSeparator2, Me.menuCheckforUpdates})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'menuDocumentation
        '
        Me.menuDocumentation.Name = "menuDocumentation"
        Me.menuDocumentation.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.menuDocumentation.Size = New System.Drawing.Size(165, 22)
        Me.menuDocumentation.Text = "Documentation"
        Me.menuDocumentation.ToolTipText = "Takes you to the EH Calculator Documentation"
        '
        'menuAbout
        '
        Me.menuAbout.Name = "menuAbout"
        Me.menuAbout.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.menuAbout.Size = New System.Drawing.Size(165, 22)
        Me.menuAbout.Text = "About"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(162, 6)
        '
        'menuCheckforUpdates
        '
        Me.menuCheckforUpdates.Name = "menuCheckforUpdates"
        Me.menuCheckforUpdates.Size = New System.Drawing.Size(165, 22)
        Me.menuCheckforUpdates.Text = "Check for Updates"
        Me.menuCheckforUpdates.ToolTipText = "Check for Updates to the EH Calculator"
        '
        'PowerRegenTimer
        '
        Me.PowerRegenTimer.Interval = 1000
        '
        'grpToolSel
        '
        Me.grpToolSel.Controls.Add(Me.btnEXPCalc)
        Me.grpToolSel.Controls.Add(Me.btnHVTool)
        Me.grpToolSel.Controls.Add(Me.btnEHTrack)
        Me.grpToolSel.Controls.Add(Me.btnRegen)
        Me.grpToolSel.Controls.Add(Me.btnHathCalc)
        Me.grpToolSel.Controls.Add(Me.btnTraining)
        Me.grpToolSel.Controls.Add(Me.btnKarma)
        Me.grpToolSel.Controls.Add(Me.btnGPcalc)
        Me.grpToolSel.Location = New System.Drawing.Point(12, 27)
        Me.grpToolSel.Name = "grpToolSel"
        Me.grpToolSel.Size = New System.Drawing.Size(213, 222)
        Me.grpToolSel.TabIndex = 0
        Me.grpToolSel.TabStop = False
        Me.grpToolSel.Text = "Tool Selection"
        '
        'lblHVTimer
        '
        Me.lblHVTimer.Location = New System.Drawing.Point(156, 252)
        Me.lblHVTimer.Name = "lblHVTimer"
        Me.lblHVTimer.Size = New System.Drawing.Size(69, 13)
        Me.lblHVTimer.TabIndex = 6
        Me.lblHVTimer.Text = "60m 0s"
        Me.lblHVTimer.Visible = False
        '
        'lblRandomEncounterLabel
        '
        Me.lblRandomEncounterLabel.AutoSize = True
        Me.lblRandomEncounterLabel.Location = New System.Drawing.Point(12, 252)
        Me.lblRandomEncounterLabel.Name = "lblRandomEncounterLabel"
        Me.lblRandomEncounterLabel.Size = New System.Drawing.Size(138, 13)
        Me.lblRandomEncounterLabel.TabIndex = 5
        Me.lblRandomEncounterLabel.Text = "Next Random Encounter in:"
        Me.lblRandomEncounterLabel.Visible = False
        '
        'grpProfileSummary
        '
        Me.grpProfileSummary.Controls.Add(Me.lblMiscLimit)
        Me.grpProfileSummary.Controls.Add(Me.lblMiscLimitTitle)
        Me.grpProfileSummary.Controls.Add(Me.btnMyProfile)
        Me.grpProfileSummary.Controls.Add(Me.lblPowerBonus)
        Me.grpProfileSummary.Controls.Add(Me.lblPowerBaseBonus)
        Me.grpProfileSummary.Controls.Add(Me.lblCreditBonus)
        Me.grpProfileSummary.Controls.Add(Me.lblEXPBonus)
        Me.grpProfileSummary.Controls.Add(Me.lblDaysRegistered)
        Me.grpProfileSummary.Controls.Add(Me.lblLvl)
        Me.grpProfileSummary.Controls.Add(Me.lblDOAND)
        Me.grpProfileSummary.Controls.Add(Me.lblPowerBonusTitle)
        Me.grpProfileSummary.Controls.Add(Me.lblPowerBaseBonusTitle)
        Me.grpProfileSummary.Controls.Add(Me.lblDOANDTitle)
        Me.grpProfileSummary.Controls.Add(Me.lblCreditBonusTitle)
        Me.grpProfileSummary.Controls.Add(Me.lblEXPBonusTitle)
        Me.grpProfileSummary.Controls.Add(Me.lblDaysRegisteredTitle)
        Me.grpProfileSummary.Controls.Add(Me.lblLvlTitle)
        Me.grpProfileSummary.Location = New System.Drawing.Point(231, 27)
        Me.grpProfileSummary.Name = "grpProfileSummary"
        Me.grpProfileSummary.Size = New System.Drawing.Size(231, 222)
        Me.grpProfileSummary.TabIndex = 7
        Me.grpProfileSummary.TabStop = False
        Me.grpProfileSummary.Text = "Profile Summary"
        '
        'lblMiscLimit
        '
        Me.lblMiscLimit.Location = New System.Drawing.Point(132, 166)
        Me.lblMiscLimit.Name = "lblMiscLimit"
        Me.lblMiscLimit.Size = New System.Drawing.Size(93, 13)
        Me.lblMiscLimit.TabIndex = 15
        Me.lblMiscLimit.Text = "5"
        Me.lblMiscLimit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMiscLimitTitle
        '
        Me.lblMiscLimitTitle.AutoSize = True
        Me.lblMiscLimitTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscLimitTitle.Location = New System.Drawing.Point(6, 166)
        Me.lblMiscLimitTitle.Name = "lblMiscLimitTitle"
        Me.lblMiscLimitTitle.Size = New System.Drawing.Size(106, 13)
        Me.lblMiscLimitTitle.TabIndex = 14
        Me.lblMiscLimitTitle.Text = "Misc Gallery Limit"
        '
        'lblPowerBonus
        '
        Me.lblPowerBonus.Location = New System.Drawing.Point(132, 145)
        Me.lblPowerBonus.Name = "lblPowerBonus"
        Me.lblPowerBonus.Size = New System.Drawing.Size(93, 13)
        Me.lblPowerBonus.TabIndex = 13
        Me.lblPowerBonus.Text = "0%"
        Me.lblPowerBonus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPowerBaseBonus
        '
        Me.lblPowerBaseBonus.Location = New System.Drawing.Point(132, 124)
        Me.lblPowerBaseBonus.Name = "lblPowerBaseBonus"
        Me.lblPowerBaseBonus.Size = New System.Drawing.Size(93, 13)
        Me.lblPowerBaseBonus.TabIndex = 12
        Me.lblPowerBaseBonus.Text = "+0"
        Me.lblPowerBaseBonus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCreditBonus
        '
        Me.lblCreditBonus.Location = New System.Drawing.Point(132, 82)
        Me.lblCreditBonus.Name = "lblCreditBonus"
        Me.lblCreditBonus.Size = New System.Drawing.Size(93, 13)
        Me.lblCreditBonus.TabIndex = 11
        Me.lblCreditBonus.Text = "0%"
        Me.lblCreditBonus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEXPBonus
        '
        Me.lblEXPBonus.Location = New System.Drawing.Point(132, 61)
        Me.lblEXPBonus.Name = "lblEXPBonus"
        Me.lblEXPBonus.Size = New System.Drawing.Size(93, 13)
        Me.lblEXPBonus.TabIndex = 10
        Me.lblEXPBonus.Text = "0%"
        Me.lblEXPBonus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDaysRegistered
        '
        Me.lblDaysRegistered.Location = New System.Drawing.Point(132, 40)
        Me.lblDaysRegistered.Name = "lblDaysRegistered"
        Me.lblDaysRegistered.Size = New System.Drawing.Size(93, 13)
        Me.lblDaysRegistered.TabIndex = 9
        Me.lblDaysRegistered.Text = "0"
        Me.lblDaysRegistered.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLvl
        '
        Me.lblLvl.Location = New System.Drawing.Point(132, 19)
        Me.lblLvl.Name = "lblLvl"
        Me.lblLvl.Size = New System.Drawing.Size(93, 13)
        Me.lblLvl.TabIndex = 8
        Me.lblLvl.Text = "0"
        Me.lblLvl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDOAND
        '
        Me.lblDOAND.Location = New System.Drawing.Point(132, 103)
        Me.lblDOAND.Name = "lblDOAND"
        Me.lblDOAND.Size = New System.Drawing.Size(93, 13)
        Me.lblDOAND.TabIndex = 7
        Me.lblDOAND.Text = "5 C"
        Me.lblDOAND.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPowerBonusTitle
        '
        Me.lblPowerBonusTitle.AutoSize = True
        Me.lblPowerBonusTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerBonusTitle.Location = New System.Drawing.Point(6, 145)
        Me.lblPowerBonusTitle.Name = "lblPowerBonusTitle"
        Me.lblPowerBonusTitle.Size = New System.Drawing.Size(81, 13)
        Me.lblPowerBonusTitle.TabIndex = 6
        Me.lblPowerBonusTitle.Text = "Power Bonus"
        '
        'lblPowerBaseBonusTitle
        '
        Me.lblPowerBaseBonusTitle.AutoSize = True
        Me.lblPowerBaseBonusTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPowerBaseBonusTitle.Location = New System.Drawing.Point(6, 124)
        Me.lblPowerBaseBonusTitle.Name = "lblPowerBaseBonusTitle"
        Me.lblPowerBaseBonusTitle.Size = New System.Drawing.Size(113, 13)
        Me.lblPowerBaseBonusTitle.TabIndex = 5
        Me.lblPowerBaseBonusTitle.Text = "Power Base Bonus"
        '
        'lblDOANDTitle
        '
        Me.lblDOANDTitle.AutoSize = True
        Me.lblDOANDTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDOANDTitle.Location = New System.Drawing.Point(6, 103)
        Me.lblDOANDTitle.Name = "lblDOANDTitle"
        Me.lblDOANDTitle.Size = New System.Drawing.Size(120, 13)
        Me.lblDOANDTitle.TabIndex = 4
        Me.lblDOANDTitle.Text = "Dawn of a New Day"
        '
        'lblCreditBonusTitle
        '
        Me.lblCreditBonusTitle.AutoSize = True
        Me.lblCreditBonusTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditBonusTitle.Location = New System.Drawing.Point(6, 82)
        Me.lblCreditBonusTitle.Name = "lblCreditBonusTitle"
        Me.lblCreditBonusTitle.Size = New System.Drawing.Size(79, 13)
        Me.lblCreditBonusTitle.TabIndex = 3
        Me.lblCreditBonusTitle.Text = "Credit Bonus"
        '
        'lblEXPBonusTitle
        '
        Me.lblEXPBonusTitle.AutoSize = True
        Me.lblEXPBonusTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEXPBonusTitle.Location = New System.Drawing.Point(6, 61)
        Me.lblEXPBonusTitle.Name = "lblEXPBonusTitle"
        Me.lblEXPBonusTitle.Size = New System.Drawing.Size(70, 13)
        Me.lblEXPBonusTitle.TabIndex = 2
        Me.lblEXPBonusTitle.Text = "EXP Bonus"
        '
        'lblDaysRegisteredTitle
        '
        Me.lblDaysRegisteredTitle.AutoSize = True
        Me.lblDaysRegisteredTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysRegisteredTitle.Location = New System.Drawing.Point(6, 40)
        Me.lblDaysRegisteredTitle.Name = "lblDaysRegisteredTitle"
        Me.lblDaysRegisteredTitle.Size = New System.Drawing.Size(100, 13)
        Me.lblDaysRegisteredTitle.TabIndex = 1
        Me.lblDaysRegisteredTitle.Text = "Days Registered"
        '
        'lblLvlTitle
        '
        Me.lblLvlTitle.AutoSize = True
        Me.lblLvlTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLvlTitle.Location = New System.Drawing.Point(6, 19)
        Me.lblLvlTitle.Name = "lblLvlTitle"
        Me.lblLvlTitle.Size = New System.Drawing.Size(92, 13)
        Me.lblLvlTitle.TabIndex = 0
        Me.lblLvlTitle.Text = "Henjutsu Level"
        '
        'saveFD
        '
        Me.saveFD.DefaultExt = "ehcalc"
        Me.saveFD.Filter = "EH Calc Saves|*.ehcal"
        Me.saveFD.SupportMultiDottedExtensions = True
        Me.saveFD.Title = "Backup Settings"
        '
        'openFD
        '
        Me.openFD.DefaultExt = "ehcalc"
        Me.openFD.Filter = "EH Calc Saves|*.ehcal"
        Me.openFD.Title = "Restore Settings"
        '
        'btnEXPCalc
        '
        Me.btnEXPCalc.Location = New System.Drawing.Point(107, 106)
        Me.btnEXPCalc.Name = "btnEXPCalc"
        Me.btnEXPCalc.Size = New System.Drawing.Size(95, 23)
        Me.btnEXPCalc.TabIndex = 8
        Me.btnEXPCalc.Text = "EXP Calculator"
        Me.ToolTips.SetToolTip(Me.btnEXPCalc, "Calculates how much GP you will gain from EH Tracker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from a single gallery.")
        Me.btnEXPCalc.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 274)
        Me.Controls.Add(Me.grpProfileSummary)
        Me.Controls.Add(Me.grpToolSel)
        Me.Controls.Add(Me.lblHVTimer)
        Me.Controls.Add(Me.lblRandomEncounterLabel)
        Me.Controls.Add(Me.MenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EH Calculator"
        Me.cmsTrayIcon.ResumeLayout(False)
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.grpToolSel.ResumeLayout(False)
        Me.grpProfileSummary.ResumeLayout(False)
        Me.grpProfileSummary.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents cmsTrayIcon As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmShowProgram As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRestartTimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStopTimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nfiMain As System.Windows.Forms.NotifyIcon
    Friend WithEvents HVTimer As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents menuApplication As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMyProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHVBattleTimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuClearSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuAdditionalOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDocumentation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuCheckforUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowerRegenTimer As System.Windows.Forms.Timer
    Friend WithEvents grpToolSel As System.Windows.Forms.GroupBox
    Friend WithEvents btnHVTool As System.Windows.Forms.Button
    Friend WithEvents btnEHTrack As System.Windows.Forms.Button
    Friend WithEvents btnRegen As System.Windows.Forms.Button
    Friend WithEvents btnHathCalc As System.Windows.Forms.Button
    Friend WithEvents btnTraining As System.Windows.Forms.Button
    Friend WithEvents btnKarma As System.Windows.Forms.Button
    Friend WithEvents btnGPcalc As System.Windows.Forms.Button
    Friend WithEvents lblHVTimer As System.Windows.Forms.Label
    Friend WithEvents lblRandomEncounterLabel As System.Windows.Forms.Label
    Friend WithEvents grpProfileSummary As System.Windows.Forms.GroupBox
    Friend WithEvents lblDaysRegisteredTitle As System.Windows.Forms.Label
    Friend WithEvents lblLvlTitle As System.Windows.Forms.Label
    Friend WithEvents lblPowerBonusTitle As System.Windows.Forms.Label
    Friend WithEvents lblPowerBaseBonusTitle As System.Windows.Forms.Label
    Friend WithEvents lblDOANDTitle As System.Windows.Forms.Label
    Friend WithEvents lblCreditBonusTitle As System.Windows.Forms.Label
    Friend WithEvents lblEXPBonusTitle As System.Windows.Forms.Label
    Friend WithEvents lblPowerBonus As System.Windows.Forms.Label
    Friend WithEvents lblPowerBaseBonus As System.Windows.Forms.Label
    Friend WithEvents lblCreditBonus As System.Windows.Forms.Label
    Friend WithEvents lblEXPBonus As System.Windows.Forms.Label
    Friend WithEvents lblDaysRegistered As System.Windows.Forms.Label
    Friend WithEvents lblLvl As System.Windows.Forms.Label
    Friend WithEvents lblDOAND As System.Windows.Forms.Label
    Friend WithEvents menuRefreshSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuBackupSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuRecoverSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents saveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents openFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents menuSaveNow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMyProfile As System.Windows.Forms.Button
    Friend WithEvents lblMiscLimitTitle As System.Windows.Forms.Label
    Friend WithEvents lblMiscLimit As System.Windows.Forms.Label
    Friend WithEvents btnEXPCalc As System.Windows.Forms.Button

End Class
