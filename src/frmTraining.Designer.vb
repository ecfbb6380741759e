<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTraining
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
        Me.lblLuckoftheDraw = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblArcheologist = New System.Windows.Forms.Label
        Me.lblQuartermaster = New System.Windows.Forms.Label
        Me.lblScavenger = New System.Windows.Forms.Label
        Me.lblPackRat = New System.Windows.Forms.Label
        Me.lblRefinedAura = New System.Windows.Forms.Label
        Me.lblAbilityBoost = New System.Windows.Forms.Label
        Me.lblPowerTank = New System.Windows.Forms.Label
        Me.lblKarmaAmp = New System.Windows.Forms.Label
        Me.lblAdeptLearner = New System.Windows.Forms.Label
        Me.lblMiscPosting = New System.Windows.Forms.Label
        Me.lblSetCollector = New System.Windows.Forms.Label
        Me.lblAssimilator = New System.Windows.Forms.Label
        Me.lvlSpelunker = New System.Windows.Forms.Label
        Me.grpFunds = New System.Windows.Forms.GroupBox
        Me.txtRemainingFunds = New System.Windows.Forms.TextBox
        Me.numCurrentFunds = New System.Windows.Forms.NumericUpDown
        Me.lblRemainingFunds = New System.Windows.Forms.Label
        Me.lblCurrentFunds = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.grpTraining = New System.Windows.Forms.GroupBox
        Me.btnClearSpelunker = New System.Windows.Forms.Button
        Me.numSpelunkerDes = New System.Windows.Forms.NumericUpDown
        Me.numSpelunkerCur = New System.Windows.Forms.NumericUpDown
        Me.txtSpelunkerCost = New System.Windows.Forms.TextBox
        Me.txtSpelunkerTime = New System.Windows.Forms.TextBox
        Me.btnClearAssimilator = New System.Windows.Forms.Button
        Me.numAssimilatorDes = New System.Windows.Forms.NumericUpDown
        Me.numAssimilatorCur = New System.Windows.Forms.NumericUpDown
        Me.txtAssimilatorCost = New System.Windows.Forms.TextBox
        Me.txtAssimilatorTime = New System.Windows.Forms.TextBox
        Me.btnClearSC = New System.Windows.Forms.Button
        Me.numSCDes = New System.Windows.Forms.NumericUpDown
        Me.numSCCur = New System.Windows.Forms.NumericUpDown
        Me.txtSCCost = New System.Windows.Forms.TextBox
        Me.txtSCTime = New System.Windows.Forms.TextBox
        Me.btnClearMisc = New System.Windows.Forms.Button
        Me.numMiscDes = New System.Windows.Forms.NumericUpDown
        Me.numMiscCur = New System.Windows.Forms.NumericUpDown
        Me.txtMiscCost = New System.Windows.Forms.TextBox
        Me.txtMiscTime = New System.Windows.Forms.TextBox
        Me.btnArchClear = New System.Windows.Forms.Button
        Me.btnQuarterClear = New System.Windows.Forms.Button
        Me.btnClearLuck = New System.Windows.Forms.Button
        Me.btnClearScav = New System.Windows.Forms.Button
        Me.numArchDes = New System.Windows.Forms.NumericUpDown
        Me.numQuarterDes = New System.Windows.Forms.NumericUpDown
        Me.numLuckDes = New System.Windows.Forms.NumericUpDown
        Me.numScavDes = New System.Windows.Forms.NumericUpDown
        Me.numArchCur = New System.Windows.Forms.NumericUpDown
        Me.numQuarterCur = New System.Windows.Forms.NumericUpDown
        Me.numLuckCur = New System.Windows.Forms.NumericUpDown
        Me.numScavCur = New System.Windows.Forms.NumericUpDown
        Me.txtArchCost = New System.Windows.Forms.TextBox
        Me.txtQuarterCost = New System.Windows.Forms.TextBox
        Me.txtLuckCost = New System.Windows.Forms.TextBox
        Me.txtScavCost = New System.Windows.Forms.TextBox
        Me.txtArchTime = New System.Windows.Forms.TextBox
        Me.txtQuarterTime = New System.Windows.Forms.TextBox
        Me.txtLuckTime = New System.Windows.Forms.TextBox
        Me.txtScavTime = New System.Windows.Forms.TextBox
        Me.btnClearTotal = New System.Windows.Forms.Button
        Me.btnClearAL = New System.Windows.Forms.Button
        Me.btnClearKA = New System.Windows.Forms.Button
        Me.btnClearPT = New System.Windows.Forms.Button
        Me.btnClearAB = New System.Windows.Forms.Button
        Me.btnClearPRat = New System.Windows.Forms.Button
        Me.btnClearRA = New System.Windows.Forms.Button
        Me.numPRDes = New System.Windows.Forms.NumericUpDown
        Me.numPRCur = New System.Windows.Forms.NumericUpDown
        Me.txtPRCost = New System.Windows.Forms.TextBox
        Me.txtPRTime = New System.Windows.Forms.TextBox
        Me.numRAuraDes = New System.Windows.Forms.NumericUpDown
        Me.numAbilityDes = New System.Windows.Forms.NumericUpDown
        Me.numPTankDes = New System.Windows.Forms.NumericUpDown
        Me.numKAmpDes = New System.Windows.Forms.NumericUpDown
        Me.numAdeptDes = New System.Windows.Forms.NumericUpDown
        Me.numRAuraCur = New System.Windows.Forms.NumericUpDown
        Me.numAbilityCur = New System.Windows.Forms.NumericUpDown
        Me.numPTankCur = New System.Windows.Forms.NumericUpDown
        Me.numKAmpCur = New System.Windows.Forms.NumericUpDown
        Me.numAdeptCur = New System.Windows.Forms.NumericUpDown
        Me.txtCostTotal = New System.Windows.Forms.TextBox
        Me.txtRAuraCost = New System.Windows.Forms.TextBox
        Me.txtAbilityCost = New System.Windows.Forms.TextBox
        Me.txtPTankCost = New System.Windows.Forms.TextBox
        Me.txtKAmpCost = New System.Windows.Forms.TextBox
        Me.txtAdeptCost = New System.Windows.Forms.TextBox
        Me.txtTimeTotal = New System.Windows.Forms.TextBox
        Me.txtRAuraTime = New System.Windows.Forms.TextBox
        Me.txtAbilityTime = New System.Windows.Forms.TextBox
        Me.txtPTankTime = New System.Windows.Forms.TextBox
        Me.txtAdeptTime = New System.Windows.Forms.TextBox
        Me.txtKAmpTime = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblDesiredLvl = New System.Windows.Forms.Label
        Me.lblCurrentLvl = New System.Windows.Forms.Label
        Me.lblCost = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.grpFunds.SuspendLayout()
        CType(Me.numCurrentFunds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTraining.SuspendLayout()
        CType(Me.numSpelunkerDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpelunkerCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAssimilatorDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAssimilatorCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSCDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSCCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMiscDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMiscCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArchDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numQuarterDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLuckDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScavDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArchCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numQuarterCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLuckCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScavCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPRDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPRCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRAuraDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAbilityDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPTankDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKAmpDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAdeptDes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRAuraCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAbilityCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPTankCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKAmpCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAdeptCur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLuckoftheDraw
        '
        Me.lblLuckoftheDraw.AutoSize = True
        Me.lblLuckoftheDraw.Location = New System.Drawing.Point(5, 196)
        Me.lblLuckoftheDraw.Name = "lblLuckoftheDraw"
        Me.lblLuckoftheDraw.Size = New System.Drawing.Size(31, 13)
        Me.lblLuckoftheDraw.TabIndex = 57
        Me.lblLuckoftheDraw.Text = "Luck"
        Me.ToolTips.SetToolTip(Me.lblLuckoftheDraw, "+1% loot quality bonus")
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(87, 16)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(34, 13)
        Me.lblTime.TabIndex = 1
        Me.lblTime.Text = "Time"
        Me.ToolTips.SetToolTip(Me.lblTime, "Time to complete training, in hours.")
        '
        'lblArcheologist
        '
        Me.lblArcheologist.AutoSize = True
        Me.lblArcheologist.Location = New System.Drawing.Point(5, 248)
        Me.lblArcheologist.Name = "lblArcheologist"
        Me.lblArcheologist.Size = New System.Drawing.Size(65, 13)
        Me.lblArcheologist.TabIndex = 59
        Me.lblArcheologist.Text = "Archeologist"
        Me.ToolTips.SetToolTip(Me.lblArcheologist, "+10% base artifact drop chance")
        '
        'lblQuartermaster
        '
        Me.lblQuartermaster.AutoSize = True
        Me.lblQuartermaster.Location = New System.Drawing.Point(5, 222)
        Me.lblQuartermaster.Name = "lblQuartermaster"
        Me.lblQuartermaster.Size = New System.Drawing.Size(73, 13)
        Me.lblQuartermaster.TabIndex = 58
        Me.lblQuartermaster.Text = "Quartermaster"
        Me.ToolTips.SetToolTip(Me.lblQuartermaster, "+5% base equipment drop chance")
        '
        'lblScavenger
        '
        Me.lblScavenger.AutoSize = True
        Me.lblScavenger.Location = New System.Drawing.Point(5, 171)
        Me.lblScavenger.Name = "lblScavenger"
        Me.lblScavenger.Size = New System.Drawing.Size(59, 13)
        Me.lblScavenger.TabIndex = 56
        Me.lblScavenger.Text = "Scavenger"
        Me.ToolTips.SetToolTip(Me.lblScavenger, "+2% loot drop chance")
        '
        'lblPackRat
        '
        Me.lblPackRat.AutoSize = True
        Me.lblPackRat.Location = New System.Drawing.Point(5, 353)
        Me.lblPackRat.Name = "lblPackRat"
        Me.lblPackRat.Size = New System.Drawing.Size(52, 13)
        Me.lblPackRat.TabIndex = 53
        Me.lblPackRat.Text = "Pack Rat"
        Me.ToolTips.SetToolTip(Me.lblPackRat, "+1 battle inventory slots")
        '
        'lblRefinedAura
        '
        Me.lblRefinedAura.AutoSize = True
        Me.lblRefinedAura.Location = New System.Drawing.Point(5, 379)
        Me.lblRefinedAura.Name = "lblRefinedAura"
        Me.lblRefinedAura.Size = New System.Drawing.Size(69, 13)
        Me.lblRefinedAura.TabIndex = 45
        Me.lblRefinedAura.Text = "Refined Aura"
        Me.ToolTips.SetToolTip(Me.lblRefinedAura, "+1 aura slots")
        '
        'lblAbilityBoost
        '
        Me.lblAbilityBoost.AutoSize = True
        Me.lblAbilityBoost.Location = New System.Drawing.Point(5, 275)
        Me.lblAbilityBoost.Name = "lblAbilityBoost"
        Me.lblAbilityBoost.Size = New System.Drawing.Size(64, 13)
        Me.lblAbilityBoost.TabIndex = 40
        Me.lblAbilityBoost.Text = "Ability Boost"
        Me.ToolTips.SetToolTip(Me.lblAbilityBoost, "+1 ability point")
        '
        'lblPowerTank
        '
        Me.lblPowerTank.AutoSize = True
        Me.lblPowerTank.Location = New System.Drawing.Point(5, 144)
        Me.lblPowerTank.Name = "lblPowerTank"
        Me.lblPowerTank.Size = New System.Drawing.Size(65, 13)
        Me.lblPowerTank.TabIndex = 35
        Me.lblPowerTank.Text = "Power Tank"
        Me.ToolTips.SetToolTip(Me.lblPowerTank, "+0.5 base power")
        '
        'lblKarmaAmp
        '
        Me.lblKarmaAmp.AutoSize = True
        Me.lblKarmaAmp.Location = New System.Drawing.Point(5, 118)
        Me.lblKarmaAmp.Name = "lblKarmaAmp"
        Me.lblKarmaAmp.Size = New System.Drawing.Size(79, 13)
        Me.lblKarmaAmp.TabIndex = 10
        Me.lblKarmaAmp.Text = "Karma Amplifier"
        Me.ToolTips.SetToolTip(Me.lblKarmaAmp, "+1% received positive karma")
        '
        'lblAdeptLearner
        '
        Me.lblAdeptLearner.AutoSize = True
        Me.lblAdeptLearner.Location = New System.Drawing.Point(5, 67)
        Me.lblAdeptLearner.Name = "lblAdeptLearner"
        Me.lblAdeptLearner.Size = New System.Drawing.Size(74, 13)
        Me.lblAdeptLearner.TabIndex = 5
        Me.lblAdeptLearner.Text = "Adept Learner"
        Me.ToolTips.SetToolTip(Me.lblAdeptLearner, "+1% exp bonus")
        '
        'lblMiscPosting
        '
        Me.lblMiscPosting.AutoSize = True
        Me.lblMiscPosting.Location = New System.Drawing.Point(5, 42)
        Me.lblMiscPosting.Name = "lblMiscPosting"
        Me.lblMiscPosting.Size = New System.Drawing.Size(67, 13)
        Me.lblMiscPosting.TabIndex = 70
        Me.lblMiscPosting.Text = "Misc Posting"
        Me.ToolTips.SetToolTip(Me.lblMiscPosting, "+25 misc galleries")
        '
        'lblSetCollector
        '
        Me.lblSetCollector.AutoSize = True
        Me.lblSetCollector.Location = New System.Drawing.Point(5, 327)
        Me.lblSetCollector.Name = "lblSetCollector"
        Me.lblSetCollector.Size = New System.Drawing.Size(67, 13)
        Me.lblSetCollector.TabIndex = 77
        Me.lblSetCollector.Text = "Set Collector"
        Me.ToolTips.SetToolTip(Me.lblSetCollector, "+1 equipment set")
        '
        'lblAssimilator
        '
        Me.lblAssimilator.AutoSize = True
        Me.lblAssimilator.Location = New System.Drawing.Point(5, 92)
        Me.lblAssimilator.Name = "lblAssimilator"
        Me.lblAssimilator.Size = New System.Drawing.Size(56, 13)
        Me.lblAssimilator.TabIndex = 82
        Me.lblAssimilator.Text = "Assimilator"
        Me.ToolTips.SetToolTip(Me.lblAssimilator, "+1% received positive karma")
        '
        'lvlSpelunker
        '
        Me.lvlSpelunker.AutoSize = True
        Me.lvlSpelunker.Location = New System.Drawing.Point(5, 301)
        Me.lvlSpelunker.Name = "lvlSpelunker"
        Me.lvlSpelunker.Size = New System.Drawing.Size(55, 13)
        Me.lvlSpelunker.TabIndex = 89
        Me.lvlSpelunker.Text = "Spelunker"
        Me.ToolTips.SetToolTip(Me.lvlSpelunker, "+1 ability point")
        '
        'grpFunds
        '
        Me.grpFunds.Controls.Add(Me.txtRemainingFunds)
        Me.grpFunds.Controls.Add(Me.numCurrentFunds)
        Me.grpFunds.Controls.Add(Me.lblRemainingFunds)
        Me.grpFunds.Controls.Add(Me.lblCurrentFunds)
        Me.grpFunds.Location = New System.Drawing.Point(12, 12)
        Me.grpFunds.Name = "grpFunds"
        Me.grpFunds.Size = New System.Drawing.Size(482, 50)
        Me.grpFunds.TabIndex = 0
        Me.grpFunds.TabStop = False
        Me.grpFunds.Text = "Funds"
        '
        'txtRemainingFunds
        '
        Me.txtRemainingFunds.Location = New System.Drawing.Point(324, 23)
        Me.txtRemainingFunds.Name = "txtRemainingFunds"
        Me.txtRemainingFunds.ReadOnly = True
        Me.txtRemainingFunds.Size = New System.Drawing.Size(152, 20)
        Me.txtRemainingFunds.TabIndex = 3
        Me.txtRemainingFunds.TabStop = False
        '
        'numCurrentFunds
        '
        Me.numCurrentFunds.Location = New System.Drawing.Point(64, 23)
        Me.numCurrentFunds.Maximum = New Decimal(New Integer() {2000000000, 0, 0, 0})
        Me.numCurrentFunds.Name = "numCurrentFunds"
        Me.numCurrentFunds.Size = New System.Drawing.Size(145, 20)
        Me.numCurrentFunds.TabIndex = 0
        Me.numCurrentFunds.ThousandsSeparator = True
        '
        'lblRemainingFunds
        '
        Me.lblRemainingFunds.AutoSize = True
        Me.lblRemainingFunds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemainingFunds.Location = New System.Drawing.Point(248, 25)
        Me.lblRemainingFunds.Name = "lblRemainingFunds"
        Me.lblRemainingFunds.Size = New System.Drawing.Size(70, 13)
        Me.lblRemainingFunds.TabIndex = 2
        Me.lblRemainingFunds.Text = "Remaining:"
        '
        'lblCurrentFunds
        '
        Me.lblCurrentFunds.AutoSize = True
        Me.lblCurrentFunds.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentFunds.Location = New System.Drawing.Point(6, 25)
        Me.lblCurrentFunds.Name = "lblCurrentFunds"
        Me.lblCurrentFunds.Size = New System.Drawing.Size(52, 13)
        Me.lblCurrentFunds.TabIndex = 0
        Me.lblCurrentFunds.Text = "Current:"
        '
        'btnClear
        '
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClear.Location = New System.Drawing.Point(419, 507)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(13, 507)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpTraining
        '
        Me.grpTraining.Controls.Add(Me.btnClearSpelunker)
        Me.grpTraining.Controls.Add(Me.numSpelunkerDes)
        Me.grpTraining.Controls.Add(Me.numSpelunkerCur)
        Me.grpTraining.Controls.Add(Me.txtSpelunkerCost)
        Me.grpTraining.Controls.Add(Me.txtSpelunkerTime)
        Me.grpTraining.Controls.Add(Me.lvlSpelunker)
        Me.grpTraining.Controls.Add(Me.btnClearAssimilator)
        Me.grpTraining.Controls.Add(Me.numAssimilatorDes)
        Me.grpTraining.Controls.Add(Me.numAssimilatorCur)
        Me.grpTraining.Controls.Add(Me.txtAssimilatorCost)
        Me.grpTraining.Controls.Add(Me.txtAssimilatorTime)
        Me.grpTraining.Controls.Add(Me.lblAssimilator)
        Me.grpTraining.Controls.Add(Me.btnClearSC)
        Me.grpTraining.Controls.Add(Me.numSCDes)
        Me.grpTraining.Controls.Add(Me.numSCCur)
        Me.grpTraining.Controls.Add(Me.txtSCCost)
        Me.grpTraining.Controls.Add(Me.txtSCTime)
        Me.grpTraining.Controls.Add(Me.lblSetCollector)
        Me.grpTraining.Controls.Add(Me.btnClearMisc)
        Me.grpTraining.Controls.Add(Me.numMiscDes)
        Me.grpTraining.Controls.Add(Me.numMiscCur)
        Me.grpTraining.Controls.Add(Me.txtMiscCost)
        Me.grpTraining.Controls.Add(Me.txtMiscTime)
        Me.grpTraining.Controls.Add(Me.lblMiscPosting)
        Me.grpTraining.Controls.Add(Me.btnArchClear)
        Me.grpTraining.Controls.Add(Me.btnQuarterClear)
        Me.grpTraining.Controls.Add(Me.btnClearLuck)
        Me.grpTraining.Controls.Add(Me.btnClearScav)
        Me.grpTraining.Controls.Add(Me.numArchDes)
        Me.grpTraining.Controls.Add(Me.numQuarterDes)
        Me.grpTraining.Controls.Add(Me.numLuckDes)
        Me.grpTraining.Controls.Add(Me.numScavDes)
        Me.grpTraining.Controls.Add(Me.numArchCur)
        Me.grpTraining.Controls.Add(Me.numQuarterCur)
        Me.grpTraining.Controls.Add(Me.numLuckCur)
        Me.grpTraining.Controls.Add(Me.numScavCur)
        Me.grpTraining.Controls.Add(Me.txtArchCost)
        Me.grpTraining.Controls.Add(Me.txtQuarterCost)
        Me.grpTraining.Controls.Add(Me.txtLuckCost)
        Me.grpTraining.Controls.Add(Me.txtScavCost)
        Me.grpTraining.Controls.Add(Me.txtArchTime)
        Me.grpTraining.Controls.Add(Me.txtQuarterTime)
        Me.grpTraining.Controls.Add(Me.txtLuckTime)
        Me.grpTraining.Controls.Add(Me.txtScavTime)
        Me.grpTraining.Controls.Add(Me.lblArcheologist)
        Me.grpTraining.Controls.Add(Me.lblQuartermaster)
        Me.grpTraining.Controls.Add(Me.lblLuckoftheDraw)
        Me.grpTraining.Controls.Add(Me.lblScavenger)
        Me.grpTraining.Controls.Add(Me.btnClearTotal)
        Me.grpTraining.Controls.Add(Me.btnClearAL)
        Me.grpTraining.Controls.Add(Me.btnClearKA)
        Me.grpTraining.Controls.Add(Me.btnClearPT)
        Me.grpTraining.Controls.Add(Me.btnClearAB)
        Me.grpTraining.Controls.Add(Me.btnClearPRat)
        Me.grpTraining.Controls.Add(Me.btnClearRA)
        Me.grpTraining.Controls.Add(Me.numPRDes)
        Me.grpTraining.Controls.Add(Me.numPRCur)
        Me.grpTraining.Controls.Add(Me.txtPRCost)
        Me.grpTraining.Controls.Add(Me.txtPRTime)
        Me.grpTraining.Controls.Add(Me.lblPackRat)
        Me.grpTraining.Controls.Add(Me.numRAuraDes)
        Me.grpTraining.Controls.Add(Me.numAbilityDes)
        Me.grpTraining.Controls.Add(Me.numPTankDes)
        Me.grpTraining.Controls.Add(Me.numKAmpDes)
        Me.grpTraining.Controls.Add(Me.numAdeptDes)
        Me.grpTraining.Controls.Add(Me.numRAuraCur)
        Me.grpTraining.Controls.Add(Me.numAbilityCur)
        Me.grpTraining.Controls.Add(Me.numPTankCur)
        Me.grpTraining.Controls.Add(Me.numKAmpCur)
        Me.grpTraining.Controls.Add(Me.numAdeptCur)
        Me.grpTraining.Controls.Add(Me.txtCostTotal)
        Me.grpTraining.Controls.Add(Me.txtRAuraCost)
        Me.grpTraining.Controls.Add(Me.txtAbilityCost)
        Me.grpTraining.Controls.Add(Me.txtPTankCost)
        Me.grpTraining.Controls.Add(Me.txtKAmpCost)
        Me.grpTraining.Controls.Add(Me.txtAdeptCost)
        Me.grpTraining.Controls.Add(Me.txtTimeTotal)
        Me.grpTraining.Controls.Add(Me.txtRAuraTime)
        Me.grpTraining.Controls.Add(Me.txtAbilityTime)
        Me.grpTraining.Controls.Add(Me.txtPTankTime)
        Me.grpTraining.Controls.Add(Me.txtAdeptTime)
        Me.grpTraining.Controls.Add(Me.txtKAmpTime)
        Me.grpTraining.Controls.Add(Me.lblTotal)
        Me.grpTraining.Controls.Add(Me.lblRefinedAura)
        Me.grpTraining.Controls.Add(Me.lblAbilityBoost)
        Me.grpTraining.Controls.Add(Me.lblPowerTank)
        Me.grpTraining.Controls.Add(Me.lblKarmaAmp)
        Me.grpTraining.Controls.Add(Me.lblAdeptLearner)
        Me.grpTraining.Controls.Add(Me.lblDesiredLvl)
        Me.grpTraining.Controls.Add(Me.lblCurrentLvl)
        Me.grpTraining.Controls.Add(Me.lblCost)
        Me.grpTraining.Controls.Add(Me.lblTime)
        Me.grpTraining.Controls.Add(Me.lblName)
        Me.grpTraining.Location = New System.Drawing.Point(12, 68)
        Me.grpTraining.Name = "grpTraining"
        Me.grpTraining.Size = New System.Drawing.Size(482, 433)
        Me.grpTraining.TabIndex = 1
        Me.grpTraining.TabStop = False
        Me.grpTraining.Text = "Training"
        '
        'btnClearSpelunker
        '
        Me.btnClearSpelunker.Location = New System.Drawing.Point(428, 296)
        Me.btnClearSpelunker.Name = "btnClearSpelunker"
        Me.btnClearSpelunker.Size = New System.Drawing.Size(40, 20)
        Me.btnClearSpelunker.TabIndex = 32
        Me.btnClearSpelunker.Text = "Clear"
        Me.btnClearSpelunker.UseVisualStyleBackColor = True
        '
        'numSpelunkerDes
        '
        Me.numSpelunkerDes.Location = New System.Drawing.Point(356, 298)
        Me.numSpelunkerDes.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSpelunkerDes.Name = "numSpelunkerDes"
        Me.numSpelunkerDes.Size = New System.Drawing.Size(66, 20)
        Me.numSpelunkerDes.TabIndex = 31
        '
        'numSpelunkerCur
        '
        Me.numSpelunkerCur.Location = New System.Drawing.Point(277, 298)
        Me.numSpelunkerCur.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numSpelunkerCur.Name = "numSpelunkerCur"
        Me.numSpelunkerCur.Size = New System.Drawing.Size(66, 20)
        Me.numSpelunkerCur.TabIndex = 30
        '
        'txtSpelunkerCost
        '
        Me.txtSpelunkerCost.Location = New System.Drawing.Point(165, 298)
        Me.txtSpelunkerCost.Name = "txtSpelunkerCost"
        Me.txtSpelunkerCost.ReadOnly = True
        Me.txtSpelunkerCost.Size = New System.Drawing.Size(105, 20)
        Me.txtSpelunkerCost.TabIndex = 91
        Me.txtSpelunkerCost.TabStop = False
        Me.txtSpelunkerCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSpelunkerTime
        '
        Me.txtSpelunkerTime.Location = New System.Drawing.Point(90, 298)
        Me.txtSpelunkerTime.Name = "txtSpelunkerTime"
        Me.txtSpelunkerTime.ReadOnly = True
        Me.txtSpelunkerTime.Size = New System.Drawing.Size(55, 20)
        Me.txtSpelunkerTime.TabIndex = 90
        Me.txtSpelunkerTime.TabStop = False
        Me.txtSpelunkerTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnClearAssimilator
        '
        Me.btnClearAssimilator.Location = New System.Drawing.Point(428, 88)
        Me.btnClearAssimilator.Name = "btnClearAssimilator"
        Me.btnClearAssimilator.Size = New System.Drawing.Size(40, 20)
        Me.btnClearAssimilator.TabIndex = 8
        Me.btnClearAssimilator.Text = "Clear"
        Me.btnClearAssimilator.UseVisualStyleBackColor = True
        '
        'numAssimilatorDes
        '
        Me.numAssimilatorDes.Location = New System.Drawing.Point(356, 90)
        Me.numAssimilatorDes.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numAssimilatorDes.Name = "numAssimilatorDes"
        Me.numAssimilatorDes.Size = New System.Drawing.Size(66, 20)
        Me.numAssimilatorDes.TabIndex = 7
        '
        'numAssimilatorCur
        '
        Me.numAssimilatorCur.Location = New System.Drawing.Point(277, 90)
        Me.numAssimilatorCur.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numAssimilatorCur.Name = "numAssimilatorCur"
        Me.numAssimilatorCur.Size = New System.Drawing.Size(66, 20)
        Me.numAssimilatorCur.TabIndex = 6
        '
        'txtAssimilatorCost
        '
        Me.txtAssimilatorCost.Location = New System.Drawing.Point(165, 90)
        Me.txtAssimilatorCost.Name = "txtAssimilatorCost"
        Me.txtAssimilatorCost.ReadOnly = True
        Me.txtAssimilatorCost.Size = New System.Drawing.Size(105, 20)
        Me.txtAssimilatorCost.TabIndex = 84
        Me.txtAssimilatorCost.TabStop = False
        Me.txtAssimilatorCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAssimilatorTime
        '
        Me.txtAssimilatorTime.Location = New System.Drawing.Point(90, 90)
        Me.txtAssimilatorTime.Name = "txtAssimilatorTime"
        Me.txtAssimilatorTime.ReadOnly = True
        Me.txtAssimilatorTime.ShortcutsEnabled = False
        Me.txtAssimilatorTime.Size = New System.Drawing.Size(55, 20)
        Me.txtAssimilatorTime.TabIndex = 83
        Me.txtAssimilatorTime.TabStop = False
        Me.txtAssimilatorTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnClearSC
        '
        Me.btnClearSC.Location = New System.Drawing.Point(428, 322)
        Me.btnClearSC.Name = "btnClearSC"
        Me.btnClearSC.Size = New System.Drawing.Size(40, 20)
        Me.btnClearSC.TabIndex = 35
        Me.btnClearSC.Text = "Clear"
        Me.btnClearSC.UseVisualStyleBackColor = True
        '
        'numSCDes
        '
        Me.numSCDes.Location = New System.Drawing.Point(356, 324)
        Me.numSCDes.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numSCDes.Name = "numSCDes"
        Me.numSCDes.Size = New System.Drawing.Size(66, 20)
        Me.numSCDes.TabIndex = 34
        '
        'numSCCur
        '
        Me.numSCCur.Location = New System.Drawing.Point(277, 324)
        Me.numSCCur.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numSCCur.Name = "numSCCur"
        Me.numSCCur.Size = New System.Drawing.Size(66, 20)
        Me.numSCCur.TabIndex = 33
        '
        'txtSCCost
        '
        Me.txtSCCost.Location = New System.Drawing.Point(165, 324)
        Me.txtSCCost.Name = "txtSCCost"
        Me.txtSCCost.ReadOnly = True
        Me.txtSCCost.Size = New System.Drawing.Size(105, 20)
        Me.txtSCCost.TabIndex = 79
        Me.txtSCCost.TabStop = False
        Me.txtSCCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSCTime
        '
        Me.txtSCTime.Location = New System.Drawing.Point(90, 324)
        Me.txtSCTime.Name = "txtSCTime"
        Me.txtSCTime.ReadOnly = True
        Me.txtSCTime.Size = New System.Drawing.Size(55, 20)
        Me.txtSCTime.TabIndex = 78
        Me.txtSCTime.TabStop = False
        Me.txtSCTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnClearMisc
        '
        Me.btnClearMisc.Location = New System.Drawing.Point(428, 37)
        Me.btnClearMisc.Name = "btnClearMisc"
        Me.btnClearMisc.Size = New System.Drawing.Size(40, 20)
        Me.btnClearMisc.TabIndex = 2
        Me.btnClearMisc.Text = "Clear"
        Me.btnClearMisc.UseVisualStyleBackColor = True
        '
        'numMiscDes
        '
        Me.numMiscDes.Location = New System.Drawing.Point(356, 39)
        Me.numMiscDes.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numMiscDes.Name = "numMiscDes"
        Me.numMiscDes.Size = New System.Drawing.Size(66, 20)
        Me.numMiscDes.TabIndex = 1
        '
        'numMiscCur
        '
        Me.numMiscCur.Location = New System.Drawing.Point(277, 39)
        Me.numMiscCur.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numMiscCur.Name = "numMiscCur"
        Me.numMiscCur.Size = New System.Drawing.Size(66, 20)
        Me.numMiscCur.TabIndex = 0
        '
        'txtMiscCost
        '
        Me.txtMiscCost.Location = New System.Drawing.Point(165, 39)
        Me.txtMiscCost.Name = "txtMiscCost"
        Me.txtMiscCost.ReadOnly = True
        Me.txtMiscCost.Size = New System.Drawing.Size(105, 20)
        Me.txtMiscCost.TabIndex = 72
        Me.txtMiscCost.TabStop = False
        Me.txtMiscCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMiscTime
        '
        Me.txtMiscTime.Location = New System.Drawing.Point(90, 39)
        Me.txtMiscTime.Name = "txtMiscTime"
        Me.txtMiscTime.ReadOnly = True
        Me.txtMiscTime.Size = New System.Drawing.Size(55, 20)
        Me.txtMiscTime.TabIndex = 71
        Me.txtMiscTime.TabStop = False
        Me.txtMiscTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnArchClear
        '
        Me.btnArchClear.Location = New System.Drawing.Point(428, 244)
        Me.btnArchClear.Name = "btnArchClear"
        Me.btnArchClear.Size = New System.Drawing.Size(40, 20)
        Me.btnArchClear.TabIndex = 26
        Me.btnArchClear.Text = "Clear"
        Me.btnArchClear.UseVisualStyleBackColor = True
        '
        'btnQuarterClear
        '
        Me.btnQuarterClear.Location = New System.Drawing.Point(428, 218)
        Me.btnQuarterClear.Name = "btnQuarterClear"
        Me.btnQuarterClear.Size = New System.Drawing.Size(40, 20)
        Me.btnQuarterClear.TabIndex = 23
        Me.btnQuarterClear.Text = "Clear"
        Me.btnQuarterClear.UseVisualStyleBackColor = True
        '
        'btnClearLuck
        '
        Me.btnClearLuck.Location = New System.Drawing.Point(428, 192)
        Me.btnClearLuck.Name = "btnClearLuck"
        Me.btnClearLuck.Size = New System.Drawing.Size(40, 20)
        Me.btnClearLuck.TabIndex = 20
        Me.btnClearLuck.Text = "Clear"
        Me.btnClearLuck.UseVisualStyleBackColor = True
        '
        'btnClearScav
        '
        Me.btnClearScav.Location = New System.Drawing.Point(428, 166)
        Me.btnClearScav.Name = "btnClearScav"
        Me.btnClearScav.Size = New System.Drawing.Size(40, 20)
        Me.btnClearScav.TabIndex = 17
        Me.btnClearScav.Text = "Clear"
        Me.btnClearScav.UseVisualStyleBackColor = True
        '
        'numArchDes
        '
        Me.numArchDes.Location = New System.Drawing.Point(356, 246)
        Me.numArchDes.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numArchDes.Name = "numArchDes"
        Me.numArchDes.Size = New System.Drawing.Size(66, 20)
        Me.numArchDes.TabIndex = 25
        '
        'numQuarterDes
        '
        Me.numQuarterDes.Location = New System.Drawing.Point(356, 220)
        Me.numQuarterDes.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numQuarterDes.Name = "numQuarterDes"
        Me.numQuarterDes.Size = New System.Drawing.Size(66, 20)
        Me.numQuarterDes.TabIndex = 22
        '
        'numLuckDes
        '
        Me.numLuckDes.Location = New System.Drawing.Point(356, 194)
        Me.numLuckDes.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numLuckDes.Name = "numLuckDes"
        Me.numLuckDes.Size = New System.Drawing.Size(66, 20)
        Me.numLuckDes.TabIndex = 19
        '
        'numScavDes
        '
        Me.numScavDes.Location = New System.Drawing.Point(356, 168)
        Me.numScavDes.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numScavDes.Name = "numScavDes"
        Me.numScavDes.Size = New System.Drawing.Size(66, 20)
        Me.numScavDes.TabIndex = 16
        '
        'numArchCur
        '
        Me.numArchCur.Location = New System.Drawing.Point(276, 246)
        Me.numArchCur.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numArchCur.Name = "numArchCur"
        Me.numArchCur.Size = New System.Drawing.Size(66, 20)
        Me.numArchCur.TabIndex = 24
        '
        'numQuarterCur
        '
        Me.numQuarterCur.Location = New System.Drawing.Point(277, 220)
        Me.numQuarterCur.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numQuarterCur.Name = "numQuarterCur"
        Me.numQuarterCur.Size = New System.Drawing.Size(66, 20)
        Me.numQuarterCur.TabIndex = 21
        '
        'numLuckCur
        '
        Me.numLuckCur.Location = New System.Drawing.Point(277, 194)
        Me.numLuckCur.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.numLuckCur.Name = "numLuckCur"
        Me.numLuckCur.Size = New System.Drawing.Size(66, 20)
        Me.numLuckCur.TabIndex = 18
        '
        'numScavCur
        '
        Me.numScavCur.Location = New System.Drawing.Point(277, 168)
        Me.numScavCur.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numScavCur.Name = "numScavCur"
        Me.numScavCur.Size = New System.Drawing.Size(66, 20)
        Me.numScavCur.TabIndex = 15
        '
        'txtArchCost
        '
        Me.txtArchCost.Location = New System.Drawing.Point(165, 246)
        Me.txtArchCost.Name = "txtArchCost"
        Me.txtArchCost.ReadOnly = True
        Me.txtArchCost.Size = New System.Drawing.Size(105, 20)
        Me.txtArchCost.TabIndex = 67
        Me.txtArchCost.TabStop = False
        Me.txtArchCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuarterCost
        '
        Me.txtQuarterCost.Location = New System.Drawing.Point(165, 220)
        Me.txtQuarterCost.Name = "txtQuarterCost"
        Me.txtQuarterCost.ReadOnly = True
        Me.txtQuarterCost.Size = New System.Drawing.Size(105, 20)
        Me.txtQuarterCost.TabIndex = 66
        Me.txtQuarterCost.TabStop = False
        Me.txtQuarterCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLuckCost
        '
        Me.txtLuckCost.Location = New System.Drawing.Point(165, 194)
        Me.txtLuckCost.Name = "txtLuckCost"
        Me.txtLuckCost.ReadOnly = True
        Me.txtLuckCost.Size = New System.Drawing.Size(105, 20)
        Me.txtLuckCost.TabIndex = 65
        Me.txtLuckCost.TabStop = False
        Me.txtLuckCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtScavCost
        '
        Me.txtScavCost.Location = New System.Drawing.Point(165, 168)
        Me.txtScavCost.Name = "txtScavCost"
        Me.txtScavCost.ReadOnly = True
        Me.txtScavCost.Size = New System.Drawing.Size(105, 20)
        Me.txtScavCost.TabIndex = 64
        Me.txtScavCost.TabStop = False
        Me.txtScavCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtArchTime
        '
        Me.txtArchTime.Location = New System.Drawing.Point(90, 246)
        Me.txtArchTime.Name = "txtArchTime"
        Me.txtArchTime.ReadOnly = True
        Me.txtArchTime.Size = New System.Drawing.Size(55, 20)
        Me.txtArchTime.TabIndex = 63
        Me.txtArchTime.TabStop = False
        Me.txtArchTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuarterTime
        '
        Me.txtQuarterTime.Location = New System.Drawing.Point(90, 220)
        Me.txtQuarterTime.Name = "txtQuarterTime"
        Me.txtQuarterTime.ReadOnly = True
        Me.txtQuarterTime.Size = New System.Drawing.Size(55, 20)
        Me.txtQuarterTime.TabIndex = 62
        Me.txtQuarterTime.TabStop = False
        Me.txtQuarterTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLuckTime
        '
        Me.txtLuckTime.Location = New System.Drawing.Point(90, 194)
        Me.txtLuckTime.Name = "txtLuckTime"
        Me.txtLuckTime.ReadOnly = True
        Me.txtLuckTime.Size = New System.Drawing.Size(55, 20)
        Me.txtLuckTime.TabIndex = 61
        Me.txtLuckTime.TabStop = False
        Me.txtLuckTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtScavTime
        '
        Me.txtScavTime.Location = New System.Drawing.Point(90, 168)
        Me.txtScavTime.Name = "txtScavTime"
        Me.txtScavTime.ReadOnly = True
        Me.txtScavTime.Size = New System.Drawing.Size(55, 20)
        Me.txtScavTime.TabIndex = 60
        Me.txtScavTime.TabStop = False
        Me.txtScavTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnClearTotal
        '
        Me.btnClearTotal.Location = New System.Drawing.Point(428, 400)
        Me.btnClearTotal.Name = "btnClearTotal"
        Me.btnClearTotal.Size = New System.Drawing.Size(40, 20)
        Me.btnClearTotal.TabIndex = 42
        Me.btnClearTotal.Text = "Clear"
        Me.btnClearTotal.UseVisualStyleBackColor = True
        '
        'btnClearAL
        '
        Me.btnClearAL.Location = New System.Drawing.Point(428, 62)
        Me.btnClearAL.Name = "btnClearAL"
        Me.btnClearAL.Size = New System.Drawing.Size(40, 20)
        Me.btnClearAL.TabIndex = 5
        Me.btnClearAL.Text = "Clear"
        Me.btnClearAL.UseVisualStyleBackColor = True
        '
        'btnClearKA
        '
        Me.btnClearKA.Location = New System.Drawing.Point(428, 114)
        Me.btnClearKA.Name = "btnClearKA"
        Me.btnClearKA.Size = New System.Drawing.Size(40, 20)
        Me.btnClearKA.TabIndex = 11
        Me.btnClearKA.Text = "Clear"
        Me.btnClearKA.UseVisualStyleBackColor = True
        '
        'btnClearPT
        '
        Me.btnClearPT.Location = New System.Drawing.Point(428, 140)
        Me.btnClearPT.Name = "btnClearPT"
        Me.btnClearPT.Size = New System.Drawing.Size(40, 20)
        Me.btnClearPT.TabIndex = 14
        Me.btnClearPT.Text = "Clear"
        Me.btnClearPT.UseVisualStyleBackColor = True
        '
        'btnClearAB
        '
        Me.btnClearAB.Location = New System.Drawing.Point(428, 270)
        Me.btnClearAB.Name = "btnClearAB"
        Me.btnClearAB.Size = New System.Drawing.Size(40, 20)
        Me.btnClearAB.TabIndex = 29
        Me.btnClearAB.Text = "Clear"
        Me.btnClearAB.UseVisualStyleBackColor = True
        '
        'btnClearPRat
        '
        Me.btnClearPRat.Location = New System.Drawing.Point(428, 348)
        Me.btnClearPRat.Name = "btnClearPRat"
        Me.btnClearPRat.Size = New System.Drawing.Size(40, 20)
        Me.btnClearPRat.TabIndex = 38
        Me.btnClearPRat.Text = "Clear"
        Me.btnClearPRat.UseVisualStyleBackColor = True
        '
        'btnClearRA
        '
        Me.btnClearRA.Location = New System.Drawing.Point(428, 374)
        Me.btnClearRA.Name = "btnClearRA"
        Me.btnClearRA.Size = New System.Drawing.Size(40, 20)
        Me.btnClearRA.TabIndex = 41
        Me.btnClearRA.Text = "Clear"
        Me.btnClearRA.UseVisualStyleBackColor = True
        '
        'numPRDes
        '
        Me.numPRDes.Location = New System.Drawing.Point(356, 350)
        Me.numPRDes.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numPRDes.Name = "numPRDes"
        Me.numPRDes.Size = New System.Drawing.Size(66, 20)
        Me.numPRDes.TabIndex = 37
        '
        'numPRCur
        '
        Me.numPRCur.Location = New System.Drawing.Point(277, 350)
        Me.numPRCur.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numPRCur.Name = "numPRCur"
        Me.numPRCur.Size = New System.Drawing.Size(66, 20)
        Me.numPRCur.TabIndex = 36
        '
        'txtPRCost
        '
        Me.txtPRCost.Location = New System.Drawing.Point(165, 350)
        Me.txtPRCost.Name = "txtPRCost"
        Me.txtPRCost.ReadOnly = True
        Me.txtPRCost.Size = New System.Drawing.Size(105, 20)
        Me.txtPRCost.TabIndex = 55
        Me.txtPRCost.TabStop = False
        Me.txtPRCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPRTime
        '
        Me.txtPRTime.Location = New System.Drawing.Point(90, 350)
        Me.txtPRTime.Name = "txtPRTime"
        Me.txtPRTime.ReadOnly = True
        Me.txtPRTime.Size = New System.Drawing.Size(55, 20)
        Me.txtPRTime.TabIndex = 54
        Me.txtPRTime.TabStop = False
        Me.txtPRTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numRAuraDes
        '
        Me.numRAuraDes.Location = New System.Drawing.Point(356, 376)
        Me.numRAuraDes.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numRAuraDes.Name = "numRAuraDes"
        Me.numRAuraDes.Size = New System.Drawing.Size(66, 20)
        Me.numRAuraDes.TabIndex = 40
        '
        'numAbilityDes
        '
        Me.numAbilityDes.Location = New System.Drawing.Point(356, 272)
        Me.numAbilityDes.Name = "numAbilityDes"
        Me.numAbilityDes.Size = New System.Drawing.Size(66, 20)
        Me.numAbilityDes.TabIndex = 28
        '
        'numPTankDes
        '
        Me.numPTankDes.Location = New System.Drawing.Point(356, 142)
        Me.numPTankDes.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numPTankDes.Name = "numPTankDes"
        Me.numPTankDes.Size = New System.Drawing.Size(66, 20)
        Me.numPTankDes.TabIndex = 13
        '
        'numKAmpDes
        '
        Me.numKAmpDes.Location = New System.Drawing.Point(356, 116)
        Me.numKAmpDes.Name = "numKAmpDes"
        Me.numKAmpDes.Size = New System.Drawing.Size(66, 20)
        Me.numKAmpDes.TabIndex = 10
        '
        'numAdeptDes
        '
        Me.numAdeptDes.Location = New System.Drawing.Point(356, 64)
        Me.numAdeptDes.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numAdeptDes.Name = "numAdeptDes"
        Me.numAdeptDes.Size = New System.Drawing.Size(66, 20)
        Me.numAdeptDes.TabIndex = 4
        '
        'numRAuraCur
        '
        Me.numRAuraCur.Location = New System.Drawing.Point(277, 376)
        Me.numRAuraCur.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numRAuraCur.Name = "numRAuraCur"
        Me.numRAuraCur.Size = New System.Drawing.Size(66, 20)
        Me.numRAuraCur.TabIndex = 39
        '
        'numAbilityCur
        '
        Me.numAbilityCur.Location = New System.Drawing.Point(277, 272)
        Me.numAbilityCur.Name = "numAbilityCur"
        Me.numAbilityCur.Size = New System.Drawing.Size(66, 20)
        Me.numAbilityCur.TabIndex = 27
        '
        'numPTankCur
        '
        Me.numPTankCur.Location = New System.Drawing.Point(277, 142)
        Me.numPTankCur.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numPTankCur.Name = "numPTankCur"
        Me.numPTankCur.Size = New System.Drawing.Size(66, 20)
        Me.numPTankCur.TabIndex = 12
        '
        'numKAmpCur
        '
        Me.numKAmpCur.Location = New System.Drawing.Point(277, 116)
        Me.numKAmpCur.Name = "numKAmpCur"
        Me.numKAmpCur.Size = New System.Drawing.Size(66, 20)
        Me.numKAmpCur.TabIndex = 9
        '
        'numAdeptCur
        '
        Me.numAdeptCur.Location = New System.Drawing.Point(277, 64)
        Me.numAdeptCur.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numAdeptCur.Name = "numAdeptCur"
        Me.numAdeptCur.Size = New System.Drawing.Size(66, 20)
        Me.numAdeptCur.TabIndex = 3
        '
        'txtCostTotal
        '
        Me.txtCostTotal.Location = New System.Drawing.Point(165, 402)
        Me.txtCostTotal.Name = "txtCostTotal"
        Me.txtCostTotal.ReadOnly = True
        Me.txtCostTotal.Size = New System.Drawing.Size(105, 20)
        Me.txtCostTotal.TabIndex = 52
        Me.txtCostTotal.TabStop = False
        Me.txtCostTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRAuraCost
        '
        Me.txtRAuraCost.Location = New System.Drawing.Point(165, 376)
        Me.txtRAuraCost.Name = "txtRAuraCost"
        Me.txtRAuraCost.ReadOnly = True
        Me.txtRAuraCost.Size = New System.Drawing.Size(105, 20)
        Me.txtRAuraCost.TabIndex = 47
        Me.txtRAuraCost.TabStop = False
        Me.txtRAuraCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbilityCost
        '
        Me.txtAbilityCost.Location = New System.Drawing.Point(165, 272)
        Me.txtAbilityCost.Name = "txtAbilityCost"
        Me.txtAbilityCost.ReadOnly = True
        Me.txtAbilityCost.Size = New System.Drawing.Size(105, 20)
        Me.txtAbilityCost.TabIndex = 42
        Me.txtAbilityCost.TabStop = False
        Me.txtAbilityCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPTankCost
        '
        Me.txtPTankCost.Location = New System.Drawing.Point(165, 142)
        Me.txtPTankCost.Name = "txtPTankCost"
        Me.txtPTankCost.ReadOnly = True
        Me.txtPTankCost.Size = New System.Drawing.Size(105, 20)
        Me.txtPTankCost.TabIndex = 37
        Me.txtPTankCost.TabStop = False
        Me.txtPTankCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKAmpCost
        '
        Me.txtKAmpCost.Location = New System.Drawing.Point(165, 116)
        Me.txtKAmpCost.Name = "txtKAmpCost"
        Me.txtKAmpCost.ReadOnly = True
        Me.txtKAmpCost.Size = New System.Drawing.Size(105, 20)
        Me.txtKAmpCost.TabIndex = 12
        Me.txtKAmpCost.TabStop = False
        Me.txtKAmpCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAdeptCost
        '
        Me.txtAdeptCost.Location = New System.Drawing.Point(165, 64)
        Me.txtAdeptCost.Name = "txtAdeptCost"
        Me.txtAdeptCost.ReadOnly = True
        Me.txtAdeptCost.Size = New System.Drawing.Size(105, 20)
        Me.txtAdeptCost.TabIndex = 7
        Me.txtAdeptCost.TabStop = False
        Me.txtAdeptCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTimeTotal
        '
        Me.txtTimeTotal.Location = New System.Drawing.Point(90, 402)
        Me.txtTimeTotal.Name = "txtTimeTotal"
        Me.txtTimeTotal.ReadOnly = True
        Me.txtTimeTotal.Size = New System.Drawing.Size(55, 20)
        Me.txtTimeTotal.TabIndex = 51
        Me.txtTimeTotal.TabStop = False
        Me.txtTimeTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRAuraTime
        '
        Me.txtRAuraTime.Location = New System.Drawing.Point(90, 376)
        Me.txtRAuraTime.Name = "txtRAuraTime"
        Me.txtRAuraTime.ReadOnly = True
        Me.txtRAuraTime.Size = New System.Drawing.Size(55, 20)
        Me.txtRAuraTime.TabIndex = 46
        Me.txtRAuraTime.TabStop = False
        Me.txtRAuraTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAbilityTime
        '
        Me.txtAbilityTime.Location = New System.Drawing.Point(90, 272)
        Me.txtAbilityTime.Name = "txtAbilityTime"
        Me.txtAbilityTime.ReadOnly = True
        Me.txtAbilityTime.Size = New System.Drawing.Size(55, 20)
        Me.txtAbilityTime.TabIndex = 41
        Me.txtAbilityTime.TabStop = False
        Me.txtAbilityTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPTankTime
        '
        Me.txtPTankTime.Location = New System.Drawing.Point(90, 142)
        Me.txtPTankTime.Name = "txtPTankTime"
        Me.txtPTankTime.ReadOnly = True
        Me.txtPTankTime.Size = New System.Drawing.Size(55, 20)
        Me.txtPTankTime.TabIndex = 36
        Me.txtPTankTime.TabStop = False
        Me.txtPTankTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAdeptTime
        '
        Me.txtAdeptTime.Location = New System.Drawing.Point(90, 64)
        Me.txtAdeptTime.Name = "txtAdeptTime"
        Me.txtAdeptTime.ReadOnly = True
        Me.txtAdeptTime.Size = New System.Drawing.Size(55, 20)
        Me.txtAdeptTime.TabIndex = 6
        Me.txtAdeptTime.TabStop = False
        Me.txtAdeptTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKAmpTime
        '
        Me.txtKAmpTime.Location = New System.Drawing.Point(90, 116)
        Me.txtKAmpTime.Name = "txtKAmpTime"
        Me.txtKAmpTime.ReadOnly = True
        Me.txtKAmpTime.ShortcutsEnabled = False
        Me.txtKAmpTime.Size = New System.Drawing.Size(55, 20)
        Me.txtKAmpTime.TabIndex = 11
        Me.txtKAmpTime.TabStop = False
        Me.txtKAmpTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(5, 404)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(36, 13)
        Me.lblTotal.TabIndex = 50
        Me.lblTotal.Text = "Total"
        '
        'lblDesiredLvl
        '
        Me.lblDesiredLvl.AutoSize = True
        Me.lblDesiredLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesiredLvl.Location = New System.Drawing.Point(353, 16)
        Me.lblDesiredLvl.Name = "lblDesiredLvl"
        Me.lblDesiredLvl.Size = New System.Drawing.Size(71, 13)
        Me.lblDesiredLvl.TabIndex = 4
        Me.lblDesiredLvl.Text = "Desired Lvl"
        '
        'lblCurrentLvl
        '
        Me.lblCurrentLvl.AutoSize = True
        Me.lblCurrentLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentLvl.Location = New System.Drawing.Point(273, 16)
        Me.lblCurrentLvl.Name = "lblCurrentLvl"
        Me.lblCurrentLvl.Size = New System.Drawing.Size(69, 13)
        Me.lblCurrentLvl.TabIndex = 3
        Me.lblCurrentLvl.Text = "Current Lvl"
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCost.Location = New System.Drawing.Point(162, 16)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(46, 13)
        Me.lblCost.TabIndex = 2
        Me.lblCost.Text = "Credits"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(6, 16)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(39, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name"
        '
        'frmTraining
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(506, 539)
        Me.Controls.Add(Me.grpFunds)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpTraining)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmTraining"
        Me.Text = "Training Tool"
        Me.grpFunds.ResumeLayout(False)
        Me.grpFunds.PerformLayout()
        CType(Me.numCurrentFunds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTraining.ResumeLayout(False)
        Me.grpTraining.PerformLayout()
        CType(Me.numSpelunkerDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpelunkerCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAssimilatorDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAssimilatorCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSCDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSCCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMiscDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMiscCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArchDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numQuarterDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLuckDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScavDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArchCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numQuarterCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLuckCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScavCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPRDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPRCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRAuraDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAbilityDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPTankDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKAmpDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAdeptDes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRAuraCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAbilityCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPTankCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKAmpCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAdeptCur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents grpFunds As System.Windows.Forms.GroupBox
    Friend WithEvents txtRemainingFunds As System.Windows.Forms.TextBox
    Friend WithEvents numCurrentFunds As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRemainingFunds As System.Windows.Forms.Label
    Friend WithEvents lblCurrentFunds As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpTraining As System.Windows.Forms.GroupBox
    Friend WithEvents btnArchClear As System.Windows.Forms.Button
    Friend WithEvents btnQuarterClear As System.Windows.Forms.Button
    Friend WithEvents btnClearLuck As System.Windows.Forms.Button
    Friend WithEvents btnClearScav As System.Windows.Forms.Button
    Friend WithEvents numArchDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numQuarterDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLuckDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numScavDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numArchCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numQuarterCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLuckCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numScavCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtArchCost As System.Windows.Forms.TextBox
    Friend WithEvents txtQuarterCost As System.Windows.Forms.TextBox
    Friend WithEvents txtLuckCost As System.Windows.Forms.TextBox
    Friend WithEvents txtScavCost As System.Windows.Forms.TextBox
    Friend WithEvents txtArchTime As System.Windows.Forms.TextBox
    Friend WithEvents txtQuarterTime As System.Windows.Forms.TextBox
    Friend WithEvents txtLuckTime As System.Windows.Forms.TextBox
    Friend WithEvents txtScavTime As System.Windows.Forms.TextBox
    Friend WithEvents lblArcheologist As System.Windows.Forms.Label
    Friend WithEvents lblQuartermaster As System.Windows.Forms.Label
    Friend WithEvents lblLuckoftheDraw As System.Windows.Forms.Label
    Friend WithEvents lblScavenger As System.Windows.Forms.Label
    Friend WithEvents btnClearTotal As System.Windows.Forms.Button
    Friend WithEvents btnClearAL As System.Windows.Forms.Button
    Friend WithEvents btnClearKA As System.Windows.Forms.Button
    Friend WithEvents btnClearPT As System.Windows.Forms.Button
    Friend WithEvents btnClearAB As System.Windows.Forms.Button
    Friend WithEvents btnClearPRat As System.Windows.Forms.Button
    Friend WithEvents btnClearRA As System.Windows.Forms.Button
    Friend WithEvents numPRDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPRCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPRCost As System.Windows.Forms.TextBox
    Friend WithEvents txtPRTime As System.Windows.Forms.TextBox
    Friend WithEvents lblPackRat As System.Windows.Forms.Label
    Friend WithEvents numRAuraDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAbilityDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPTankDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numKAmpDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdeptDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numRAuraCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAbilityCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPTankCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numKAmpCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdeptCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCostTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtRAuraCost As System.Windows.Forms.TextBox
    Friend WithEvents txtAbilityCost As System.Windows.Forms.TextBox
    Friend WithEvents txtPTankCost As System.Windows.Forms.TextBox
    Friend WithEvents txtKAmpCost As System.Windows.Forms.TextBox
    Friend WithEvents txtAdeptCost As System.Windows.Forms.TextBox
    Friend WithEvents txtTimeTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtRAuraTime As System.Windows.Forms.TextBox
    Friend WithEvents txtAbilityTime As System.Windows.Forms.TextBox
    Friend WithEvents txtPTankTime As System.Windows.Forms.TextBox
    Friend WithEvents txtAdeptTime As System.Windows.Forms.TextBox
    Friend WithEvents txtKAmpTime As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblRefinedAura As System.Windows.Forms.Label
    Friend WithEvents lblAbilityBoost As System.Windows.Forms.Label
    Friend WithEvents lblPowerTank As System.Windows.Forms.Label
    Friend WithEvents lblKarmaAmp As System.Windows.Forms.Label
    Friend WithEvents lblAdeptLearner As System.Windows.Forms.Label
    Friend WithEvents lblDesiredLvl As System.Windows.Forms.Label
    Friend WithEvents lblCurrentLvl As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnClearMisc As System.Windows.Forms.Button
    Friend WithEvents numMiscDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMiscCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtMiscCost As System.Windows.Forms.TextBox
    Friend WithEvents txtMiscTime As System.Windows.Forms.TextBox
    Friend WithEvents lblMiscPosting As System.Windows.Forms.Label
    Friend WithEvents btnClearSC As System.Windows.Forms.Button
    Friend WithEvents numSCDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSCCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSCCost As System.Windows.Forms.TextBox
    Friend WithEvents txtSCTime As System.Windows.Forms.TextBox
    Friend WithEvents lblSetCollector As System.Windows.Forms.Label
    Friend WithEvents btnClearAssimilator As System.Windows.Forms.Button
    Friend WithEvents numAssimilatorDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAssimilatorCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtAssimilatorCost As System.Windows.Forms.TextBox
    Friend WithEvents txtAssimilatorTime As System.Windows.Forms.TextBox
    Friend WithEvents lblAssimilator As System.Windows.Forms.Label
    Friend WithEvents btnClearSpelunker As System.Windows.Forms.Button
    Friend WithEvents numSpelunkerDes As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSpelunkerCur As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtSpelunkerCost As System.Windows.Forms.TextBox
    Friend WithEvents txtSpelunkerTime As System.Windows.Forms.TextBox
    Friend WithEvents lvlSpelunker As System.Windows.Forms.Label
End Class
