Partial Class frmHVStat
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
    Me.picHPTank = New System.Windows.Forms.PictureBox
    Me.picMPTank = New System.Windows.Forms.PictureBox
    Me.picSPTank = New System.Windows.Forms.PictureBox
    Me.picOCBoost = New System.Windows.Forms.PictureBox
    Me.numSparkofLife = New System.Windows.Forms.NumericUpDown
    Me.numAbsorb = New System.Windows.Forms.NumericUpDown
    Me.picSparkofLife = New System.Windows.Forms.PictureBox
    Me.picAbsorb = New System.Windows.Forms.PictureBox
    Me.lblResist = New System.Windows.Forms.Label
    Me.lblParry = New System.Windows.Forms.Label
    Me.lblBlock = New System.Windows.Forms.Label
    Me.lblEvade = New System.Windows.Forms.Label
    Me.lblShadowVeilAvoidanceTitle = New System.Windows.Forms.Label
    Me.numShadowVeil = New System.Windows.Forms.NumericUpDown
    Me.numHaste = New System.Windows.Forms.NumericUpDown
    Me.picShadowVeil = New System.Windows.Forms.PictureBox
    Me.picHaste = New System.Windows.Forms.PictureBox
    Me.tabPrimaryAttributes = New System.Windows.Forms.TabPage
    Me.numSnowflakeWIS = New System.Windows.Forms.NumericUpDown
    Me.numSnowflakeINT = New System.Windows.Forms.NumericUpDown
    Me.numSnowflakeEND = New System.Windows.Forms.NumericUpDown
    Me.numSnowflakeAGI = New System.Windows.Forms.NumericUpDown
    Me.numSnowflakeDEX = New System.Windows.Forms.NumericUpDown
    Me.numSnowflakeSTR = New System.Windows.Forms.NumericUpDown
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.lblPlus2 = New System.Windows.Forms.Label
    Me.lblPlus1 = New System.Windows.Forms.Label
    Me.numWISPlus = New System.Windows.Forms.NumericUpDown
    Me.numINTPlus = New System.Windows.Forms.NumericUpDown
    Me.numENDPlus = New System.Windows.Forms.NumericUpDown
    Me.numAGIPlus = New System.Windows.Forms.NumericUpDown
    Me.numDEXPlus = New System.Windows.Forms.NumericUpDown
    Me.numSTRPlus = New System.Windows.Forms.NumericUpDown
    Me.numLevel = New System.Windows.Forms.NumericUpDown
    Me.numPower = New System.Windows.Forms.NumericUpDown
    Me.numWIS = New System.Windows.Forms.NumericUpDown
    Me.numINT = New System.Windows.Forms.NumericUpDown
    Me.numEND = New System.Windows.Forms.NumericUpDown
    Me.numAGI = New System.Windows.Forms.NumericUpDown
    Me.numDEX = New System.Windows.Forms.NumericUpDown
    Me.numSTR = New System.Windows.Forms.NumericUpDown
    Me.lblPower = New System.Windows.Forms.Label
    Me.lblLvl = New System.Windows.Forms.Label
    Me.lblWIS = New System.Windows.Forms.Label
    Me.lblINT = New System.Windows.Forms.Label
    Me.lblEND = New System.Windows.Forms.Label
    Me.lblAGI = New System.Windows.Forms.Label
    Me.lblDEX = New System.Windows.Forms.Label
    Me.lblSTR = New System.Windows.Forms.Label
    Me.tabAbilities = New System.Windows.Forms.TabPage
    Me.numSpiritShield = New System.Windows.Forms.NumericUpDown
    Me.picSpiritShield = New System.Windows.Forms.PictureBox
    Me.numOCTank = New System.Windows.Forms.NumericUpDown
    Me.numMPTank = New System.Windows.Forms.NumericUpDown
    Me.numSPTank = New System.Windows.Forms.NumericUpDown
    Me.numHPTank = New System.Windows.Forms.NumericUpDown
    Me.tabEquipment = New System.Windows.Forms.TabPage
    Me.grpArmorProficiency = New System.Windows.Forms.GroupBox
    Me.numShieldProficiency = New System.Windows.Forms.NumericUpDown
    Me.numHeavyProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblHeavyProficiency = New System.Windows.Forms.Label
    Me.lblLightProficiency = New System.Windows.Forms.Label
    Me.numLightProficiency = New System.Windows.Forms.NumericUpDown
    Me.numClothProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblShieldProficiency = New System.Windows.Forms.Label
    Me.lblClothProficiency = New System.Windows.Forms.Label
    Me.grpWeaponProficiency = New System.Windows.Forms.GroupBox
    Me.numOnehandedProficiency = New System.Windows.Forms.NumericUpDown
    Me.numStaffProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblStaff = New System.Windows.Forms.Label
    Me.lblDualWielding = New System.Windows.Forms.Label
    Me.numDualwieldingProficiency = New System.Windows.Forms.NumericUpDown
    Me.numTwohandedProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblOnehanded = New System.Windows.Forms.Label
    Me.lblTwoHanded = New System.Windows.Forms.Label
    Me.btnMultiplicativeCalc = New System.Windows.Forms.Button
    Me.tabInnateArcana = New System.Windows.Forms.TabPage
    Me.grpProficiency = New System.Windows.Forms.GroupBox
    Me.numInterference = New System.Windows.Forms.NumericUpDown
    Me.lblInteferenceTitle = New System.Windows.Forms.Label
    Me.lblCurativeProficiency = New System.Windows.Forms.Label
    Me.numCurativeProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblDeprecatingProficiency = New System.Windows.Forms.Label
    Me.numDeprecatingProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblForbiddenProficiency = New System.Windows.Forms.Label
    Me.numForbiddenProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblDivineProficiency = New System.Windows.Forms.Label
    Me.numDivineProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblElementalProficiency = New System.Windows.Forms.Label
    Me.numElementalProficiency = New System.Windows.Forms.NumericUpDown
    Me.lblSupportiveProficiency = New System.Windows.Forms.Label
    Me.numSupportiveProficiency = New System.Windows.Forms.NumericUpDown
    Me.grpAutocastEnabled = New System.Windows.Forms.GroupBox
    Me.chkInnateSpiritShield = New System.Windows.Forms.CheckBox
    Me.chkInnateProtection = New System.Windows.Forms.CheckBox
    Me.chkInnateSOL = New System.Windows.Forms.CheckBox
    Me.numInnateAcaneLvl = New System.Windows.Forms.NumericUpDown
    Me.chkInnateHaste = New System.Windows.Forms.CheckBox
    Me.lblInnateArcaneLvl = New System.Windows.Forms.Label
    Me.chkInnateShadowVeil = New System.Windows.Forms.CheckBox
    Me.tabAvoidance = New System.Windows.Forms.TabPage
    Me.grpEquipAvoidance = New System.Windows.Forms.GroupBox
    Me.numResist = New System.Windows.Forms.NumericUpDown
    Me.numEvade = New System.Windows.Forms.NumericUpDown
    Me.numBlock = New System.Windows.Forms.NumericUpDown
    Me.numParry = New System.Windows.Forms.NumericUpDown
    Me.grpAbilitiesAvoidance = New System.Windows.Forms.GroupBox
    Me.numShadowVeilAvoidance = New System.Windows.Forms.NumericUpDown
    Me.grpMobHitChance = New System.Windows.Forms.GroupBox
    Me.numMobHitChanceMagical = New System.Windows.Forms.NumericUpDown
    Me.numMobHitChancePhysical = New System.Windows.Forms.NumericUpDown
    Me.lblMobHitChanceMagical = New System.Windows.Forms.Label
    Me.lblMobHitChancePhysical = New System.Windows.Forms.Label
    Me.lblInnateUpkeepActualTitle = New System.Windows.Forms.Label
    Me.lblRegenIITitle = New System.Windows.Forms.Label
    Me.lblRegenITitle = New System.Windows.Forms.Label
    Me.lblOverwhelmingStrikesChanceTitle = New System.Windows.Forms.Label
    Me.tcOutput = New System.Windows.Forms.TabControl
    Me.tabDerived = New System.Windows.Forms.TabPage
    Me.lblOvercharge = New System.Windows.Forms.Label
    Me.lblSpiritRegen = New System.Windows.Forms.Label
    Me.lblMagicRegen = New System.Windows.Forms.Label
    Me.lblHealthRegen = New System.Windows.Forms.Label
    Me.lblBarrierRating = New System.Windows.Forms.Label
    Me.lblShieldRating = New System.Windows.Forms.Label
    Me.lblMagicHitChance = New System.Windows.Forms.Label
    Me.lblMagicCritChance = New System.Windows.Forms.Label
    Me.lblActionSpeed = New System.Windows.Forms.Label
    Me.lblSpiritPoints = New System.Windows.Forms.Label
    Me.lblMagicPoints = New System.Windows.Forms.Label
    Me.lblHealthPoints = New System.Windows.Forms.Label
    Me.lblMagicRating = New System.Windows.Forms.Label
    Me.lblAttackRating = New System.Windows.Forms.Label
    Me.lblAttackCritChance = New System.Windows.Forms.Label
    Me.lblAttackHitChance = New System.Windows.Forms.Label
    Me.lblOverchargeTitle = New System.Windows.Forms.Label
    Me.lblSpiritRegenTitle = New System.Windows.Forms.Label
    Me.lblMagicRegenTitle = New System.Windows.Forms.Label
    Me.lblHealthRegenTitle = New System.Windows.Forms.Label
    Me.lblBarrierRatingTitle = New System.Windows.Forms.Label
    Me.lblShieldRatingTitle = New System.Windows.Forms.Label
    Me.lblMagicCritChanceTitle = New System.Windows.Forms.Label
    Me.lblMagicHitChanceTitle = New System.Windows.Forms.Label
    Me.lblActionSpeedTitle = New System.Windows.Forms.Label
    Me.lblSpiritPointsTitle = New System.Windows.Forms.Label
    Me.lblMagicPointsTitle = New System.Windows.Forms.Label
    Me.lblHealthPointsTitle = New System.Windows.Forms.Label
    Me.lblMagicRatingTitle = New System.Windows.Forms.Label
    Me.lblAttackRatingTitle = New System.Windows.Forms.Label
    Me.lblAttackCritChanceTitle = New System.Windows.Forms.Label
    Me.lblAttackHitChanceTitle = New System.Windows.Forms.Label
    Me.tabFunFacts = New System.Windows.Forms.TabPage
    Me.lblGemSP = New System.Windows.Forms.Label
    Me.lblMPRegenTurnActual = New System.Windows.Forms.Label
    Me.lblGemSPTitle = New System.Windows.Forms.Label
    Me.lblGemMP = New System.Windows.Forms.Label
    Me.lblMPRegenTurnActualTitle = New System.Windows.Forms.Label
    Me.lblRegenII = New System.Windows.Forms.Label
    Me.lblGemMPTitle = New System.Windows.Forms.Label
    Me.lblGemHP = New System.Windows.Forms.Label
    Me.lblInnateUpkeepActual = New System.Windows.Forms.Label
    Me.lblGemHPTitle = New System.Windows.Forms.Label
    Me.lblInnateUpkeep = New System.Windows.Forms.Label
    Me.lblRegenI = New System.Windows.Forms.Label
    Me.lblInnateUpkeepTitle = New System.Windows.Forms.Label
    Me.lblSPRegenTurn = New System.Windows.Forms.Label
    Me.lblSPRegenTurnTitle = New System.Windows.Forms.Label
    Me.lblMPRegenTurn = New System.Windows.Forms.Label
    Me.lblMPRegenTurnTitle = New System.Windows.Forms.Label
    Me.lblHPRegenTurn = New System.Windows.Forms.Label
    Me.lblHPRegenTurnTitle = New System.Windows.Forms.Label
    Me.lblSparkofLife = New System.Windows.Forms.Label
    Me.lblSparkofLifeTitle = New System.Windows.Forms.Label
    Me.lblAbsorb = New System.Windows.Forms.Label
    Me.lblAbsorbTitle = New System.Windows.Forms.Label
    Me.lblSPRegenTime = New System.Windows.Forms.Label
    Me.lblMPRegenTime = New System.Windows.Forms.Label
    Me.lblHPRegenTime = New System.Windows.Forms.Label
    Me.lblSPRegenTimeTitle = New System.Windows.Forms.Label
    Me.lblMPRegenTimeTitle = New System.Windows.Forms.Label
    Me.lblHPRegenTimeTitle = New System.Windows.Forms.Label
    Me.tabFunFacts2 = New System.Windows.Forms.TabPage
    Me.lblCoalescedManaChance = New System.Windows.Forms.Label
    Me.lblOffhandStrikeChance = New System.Windows.Forms.Label
    Me.lblDominoStrikeChance = New System.Windows.Forms.Label
    Me.lblCounterAttackChance = New System.Windows.Forms.Label
    Me.lblCoalescedManaChanceTitle = New System.Windows.Forms.Label
    Me.lblOffhandStrikeChanceTitle = New System.Windows.Forms.Label
    Me.lblDominoStrikeChanceTitle = New System.Windows.Forms.Label
    Me.lblCounterAttackChanceTitle = New System.Windows.Forms.Label
    Me.lblOverwhelmingStrikesChance = New System.Windows.Forms.Label
    Me.lblCurativeProficiencyAdjusted = New System.Windows.Forms.Label
    Me.lblAvoidancePhysicalWithShadow = New System.Windows.Forms.Label
    Me.lblSupportiveProficiencyAdjusted = New System.Windows.Forms.Label
    Me.lblDeprecatingProficiencyAdjusted = New System.Windows.Forms.Label
    Me.lblCurativeProficiencyAdjustedTitle = New System.Windows.Forms.Label
    Me.lblSupportiveProficiencyAdjustedTitle = New System.Windows.Forms.Label
    Me.lblAvoidancePhysicalTitleWithShadow = New System.Windows.Forms.Label
    Me.lblDeprecatingProficiencyAdjustedTitle = New System.Windows.Forms.Label
    Me.lblForbiddenProficiencyAdjusted = New System.Windows.Forms.Label
    Me.lblDivineProficiencyAdjusted = New System.Windows.Forms.Label
    Me.lblElementalProficiencyAdjusted = New System.Windows.Forms.Label
    Me.lblForbiddenProficiencyAdjustedTitle = New System.Windows.Forms.Label
    Me.lblDivineProficiencyAdjustedTitle = New System.Windows.Forms.Label
    Me.lblAvoidanceMagical = New System.Windows.Forms.Label
    Me.lblElementalProficiencyAdjustedTitle = New System.Windows.Forms.Label
    Me.lblAvoidancePhysicalTitle = New System.Windows.Forms.Label
    Me.lblAvoidancePhysical = New System.Windows.Forms.Label
    Me.lblAvoidanceMagicalTitle = New System.Windows.Forms.Label
    Me.tabHealth = New System.Windows.Forms.TabPage
    Me.lblGodlyHPPotion = New System.Windows.Forms.Label
    Me.lblElixirHP = New System.Windows.Forms.Label
    Me.lblSuperiorHPPotion = New System.Windows.Forms.Label
    Me.lblGreaterHPPotion = New System.Windows.Forms.Label
    Me.lblAverageHPPotion = New System.Windows.Forms.Label
    Me.lblElixirHPTitle = New System.Windows.Forms.Label
    Me.lblGodlyHPPotionTitle = New System.Windows.Forms.Label
    Me.lblSuperiorHPPotionTitle = New System.Windows.Forms.Label
    Me.lblGreaterHPPotionTitle = New System.Windows.Forms.Label
    Me.lblAverageHPPotionTitle = New System.Windows.Forms.Label
    Me.lblLesserHPPotion = New System.Windows.Forms.Label
    Me.lblLesserHPPotionTitle = New System.Windows.Forms.Label
    Me.lblBaseHP = New System.Windows.Forms.Label
    Me.lblBaseHPTitle = New System.Windows.Forms.Label
    Me.tabMana = New System.Windows.Forms.TabPage
    Me.lblGodlyMPPotion = New System.Windows.Forms.Label
    Me.lblElixirMP = New System.Windows.Forms.Label
    Me.lblSuperiorMPPotion = New System.Windows.Forms.Label
    Me.lblGreaterMPPotion = New System.Windows.Forms.Label
    Me.lblAverageMPPotion = New System.Windows.Forms.Label
    Me.lblElixirMPTitle = New System.Windows.Forms.Label
    Me.lblGodlyMPPotionTitle = New System.Windows.Forms.Label
    Me.lblSuperiorMPPotionTitle = New System.Windows.Forms.Label
    Me.lblGreaterMPPotionTitle = New System.Windows.Forms.Label
    Me.lblAverageMPPotionTitle = New System.Windows.Forms.Label
    Me.lblLesserMPPotion = New System.Windows.Forms.Label
    Me.lblLesserMPPotionTitle = New System.Windows.Forms.Label
    Me.lblBaseMP = New System.Windows.Forms.Label
    Me.lblBaseMPTitle = New System.Windows.Forms.Label
    Me.tabSpirit = New System.Windows.Forms.TabPage
    Me.lblGodlySPPotion = New System.Windows.Forms.Label
    Me.lblElixirSP = New System.Windows.Forms.Label
    Me.lblSuperiorSPPotion = New System.Windows.Forms.Label
    Me.lblGreaterSPPotion = New System.Windows.Forms.Label
    Me.lblAverageSPPotion = New System.Windows.Forms.Label
    Me.lblElixirSPTitle = New System.Windows.Forms.Label
    Me.lblGodlySPPotionTitle = New System.Windows.Forms.Label
    Me.lblSuperiorSPPotionTitle = New System.Windows.Forms.Label
    Me.lblGreaterSPPotionTitle = New System.Windows.Forms.Label
    Me.lblAverageSPPotionTitle = New System.Windows.Forms.Label
    Me.lblLesserSPPotion = New System.Windows.Forms.Label
    Me.lblLesserSPPotionTitle = New System.Windows.Forms.Label
    Me.lblBaseSP = New System.Windows.Forms.Label
    Me.lblBaseSPTitle = New System.Windows.Forms.Label
    Me.TabControl1 = New System.Windows.Forms.TabControl
    Me.btnProfile = New System.Windows.Forms.Button
    Me.btnClear = New System.Windows.Forms.Button
    Me.btnClose = New System.Windows.Forms.Button
    CType(Me.picHPTank, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picMPTank, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picSPTank, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picOCBoost, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSparkofLife, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numAbsorb, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picSparkofLife, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picAbsorb, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numShadowVeil, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numHaste, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picShadowVeil, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picHaste, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabPrimaryAttributes.SuspendLayout()
    CType(Me.numSnowflakeWIS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSnowflakeINT, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSnowflakeEND, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSnowflakeAGI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSnowflakeDEX, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSnowflakeSTR, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numWISPlus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numINTPlus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numENDPlus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numAGIPlus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numDEXPlus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSTRPlus, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numLevel, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numPower, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numWIS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numINT, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numEND, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numAGI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numDEX, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSTR, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabAbilities.SuspendLayout()
    CType(Me.numSpiritShield, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picSpiritShield, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numOCTank, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numMPTank, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSPTank, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numHPTank, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabEquipment.SuspendLayout()
    Me.grpArmorProficiency.SuspendLayout()
    CType(Me.numShieldProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numHeavyProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numLightProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numClothProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpWeaponProficiency.SuspendLayout()
    CType(Me.numOnehandedProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numStaffProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numDualwieldingProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numTwohandedProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabInnateArcana.SuspendLayout()
    Me.grpProficiency.SuspendLayout()
    CType(Me.numInterference, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numCurativeProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numDeprecatingProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numForbiddenProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numDivineProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numElementalProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numSupportiveProficiency, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpAutocastEnabled.SuspendLayout()
    CType(Me.numInnateAcaneLvl, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabAvoidance.SuspendLayout()
    Me.grpEquipAvoidance.SuspendLayout()
    CType(Me.numResist, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numEvade, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numBlock, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numParry, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpAbilitiesAvoidance.SuspendLayout()
    CType(Me.numShadowVeilAvoidance, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpMobHitChance.SuspendLayout()
    CType(Me.numMobHitChanceMagical, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numMobHitChancePhysical, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tcOutput.SuspendLayout()
    Me.tabDerived.SuspendLayout()
    Me.tabFunFacts.SuspendLayout()
    Me.tabFunFacts2.SuspendLayout()
    Me.tabHealth.SuspendLayout()
    Me.tabMana.SuspendLayout()
    Me.tabSpirit.SuspendLayout()
    Me.TabControl1.SuspendLayout()
    Me.SuspendLayout()
    '
    'ToolTips
    '
    Me.ToolTips.AutoPopDelay = 15000
    Me.ToolTips.InitialDelay = 500
    Me.ToolTips.ReshowDelay = 100
    '
    'picHPTank
    '
    Me.picHPTank.Image = Global.EH_Calculator.My.Resources.Resources.hp
    Me.picHPTank.Location = New System.Drawing.Point(6, 6)
    Me.picHPTank.Name = "picHPTank"
    Me.picHPTank.Size = New System.Drawing.Size(30, 32)
    Me.picHPTank.TabIndex = 16
    Me.picHPTank.TabStop = False
    Me.ToolTips.SetToolTip(Me.picHPTank, "The number of ability points you have in Health Tank")
    '
    'picMPTank
    '
    Me.picMPTank.Image = Global.EH_Calculator.My.Resources.Resources.mp
    Me.picMPTank.Location = New System.Drawing.Point(6, 42)
    Me.picMPTank.Name = "picMPTank"
    Me.picMPTank.Size = New System.Drawing.Size(30, 32)
    Me.picMPTank.TabIndex = 17
    Me.picMPTank.TabStop = False
    Me.ToolTips.SetToolTip(Me.picMPTank, "The number of ability points you have in Magic Tank")
    '
    'picSPTank
    '
    Me.picSPTank.Image = Global.EH_Calculator.My.Resources.Resources.sp
    Me.picSPTank.Location = New System.Drawing.Point(6, 78)
    Me.picSPTank.Name = "picSPTank"
    Me.picSPTank.Size = New System.Drawing.Size(30, 32)
    Me.picSPTank.TabIndex = 18
    Me.picSPTank.TabStop = False
    Me.ToolTips.SetToolTip(Me.picSPTank, "The number of ability points you have in Spirit Tank")
    '
    'picOCBoost
    '
    Me.picOCBoost.Image = Global.EH_Calculator.My.Resources.Resources.oc
    Me.picOCBoost.Location = New System.Drawing.Point(6, 114)
    Me.picOCBoost.Name = "picOCBoost"
    Me.picOCBoost.Size = New System.Drawing.Size(30, 32)
    Me.picOCBoost.TabIndex = 19
    Me.picOCBoost.TabStop = False
    Me.ToolTips.SetToolTip(Me.picOCBoost, "The number of ability points you have in Overcharge Boost")
    '
    'numSparkofLife
    '
    Me.numSparkofLife.Location = New System.Drawing.Point(173, 42)
    Me.numSparkofLife.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
    Me.numSparkofLife.Name = "numSparkofLife"
    Me.numSparkofLife.Size = New System.Drawing.Size(52, 20)
    Me.numSparkofLife.TabIndex = 5
    Me.numSparkofLife.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numSparkofLife, "The number of ability points you have in The Spark of Life")
    '
    'numAbsorb
    '
    Me.numAbsorb.Location = New System.Drawing.Point(173, 6)
    Me.numAbsorb.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
    Me.numAbsorb.Name = "numAbsorb"
    Me.numAbsorb.Size = New System.Drawing.Size(52, 20)
    Me.numAbsorb.TabIndex = 4
    Me.numAbsorb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numAbsorb, "The number of ability points you have in Absorb.")
    '
    'picSparkofLife
    '
    Me.picSparkofLife.Image = Global.EH_Calculator.My.Resources.Resources.sparklife
    Me.picSparkofLife.Location = New System.Drawing.Point(137, 42)
    Me.picSparkofLife.Name = "picSparkofLife"
    Me.picSparkofLife.Size = New System.Drawing.Size(30, 32)
    Me.picSparkofLife.TabIndex = 23
    Me.picSparkofLife.TabStop = False
    Me.ToolTips.SetToolTip(Me.picSparkofLife, "The number of ability points you have in The Spark of Life")
    '
    'picAbsorb
    '
    Me.picAbsorb.Image = Global.EH_Calculator.My.Resources.Resources.absorb
    Me.picAbsorb.Location = New System.Drawing.Point(137, 6)
    Me.picAbsorb.Name = "picAbsorb"
    Me.picAbsorb.Size = New System.Drawing.Size(30, 32)
    Me.picAbsorb.TabIndex = 22
    Me.picAbsorb.TabStop = False
    Me.ToolTips.SetToolTip(Me.picAbsorb, "The number of ability points you have in Absorb.")
    '
    'lblResist
    '
    Me.lblResist.AutoSize = True
    Me.lblResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblResist.Location = New System.Drawing.Point(6, 96)
    Me.lblResist.Name = "lblResist"
    Me.lblResist.Size = New System.Drawing.Size(42, 13)
    Me.lblResist.TabIndex = 80
    Me.lblResist.Text = "Resist"
    Me.ToolTips.SetToolTip(Me.lblResist, "Your Resist chance shown on the Equipment page")
    '
    'lblParry
    '
    Me.lblParry.AutoSize = True
    Me.lblParry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblParry.Location = New System.Drawing.Point(6, 70)
    Me.lblParry.Name = "lblParry"
    Me.lblParry.Size = New System.Drawing.Size(36, 13)
    Me.lblParry.TabIndex = 79
    Me.lblParry.Text = "Parry"
    Me.ToolTips.SetToolTip(Me.lblParry, "Your Parry chance shown on the Equipment page")
    '
    'lblBlock
    '
    Me.lblBlock.AutoSize = True
    Me.lblBlock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblBlock.Location = New System.Drawing.Point(6, 44)
    Me.lblBlock.Name = "lblBlock"
    Me.lblBlock.Size = New System.Drawing.Size(39, 13)
    Me.lblBlock.TabIndex = 78
    Me.lblBlock.Text = "Block"
    Me.ToolTips.SetToolTip(Me.lblBlock, "Your Block chance shown on the Equipment page")
    '
    'lblEvade
    '
    Me.lblEvade.AutoSize = True
    Me.lblEvade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblEvade.Location = New System.Drawing.Point(6, 18)
    Me.lblEvade.Name = "lblEvade"
    Me.lblEvade.Size = New System.Drawing.Size(43, 13)
    Me.lblEvade.TabIndex = 77
    Me.lblEvade.Text = "Evade"
    Me.ToolTips.SetToolTip(Me.lblEvade, "Your Evade chance shown on the Equipment page")
    '
    'lblShadowVeilAvoidanceTitle
    '
    Me.lblShadowVeilAvoidanceTitle.AutoSize = True
    Me.lblShadowVeilAvoidanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblShadowVeilAvoidanceTitle.Location = New System.Drawing.Point(6, 17)
    Me.lblShadowVeilAvoidanceTitle.Name = "lblShadowVeilAvoidanceTitle"
    Me.lblShadowVeilAvoidanceTitle.Size = New System.Drawing.Size(77, 13)
    Me.lblShadowVeilAvoidanceTitle.TabIndex = 81
    Me.lblShadowVeilAvoidanceTitle.Text = "Shadow Veil"
    Me.ToolTips.SetToolTip(Me.lblShadowVeilAvoidanceTitle, "Input how much Shadow Veil increases your evasion here to see your Physical Avoid" & _
            "ance with it active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modifying your Supportive Proficiency automatical" & _
            "ly calculates and inputs your value.")
    '
    'numShadowVeil
    '
    Me.numShadowVeil.Location = New System.Drawing.Point(173, 114)
    Me.numShadowVeil.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
    Me.numShadowVeil.Name = "numShadowVeil"
    Me.numShadowVeil.Size = New System.Drawing.Size(52, 20)
    Me.numShadowVeil.TabIndex = 7
    Me.numShadowVeil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numShadowVeil, "The number of ability points you have in Shadow Viel")
    '
    'numHaste
    '
    Me.numHaste.Location = New System.Drawing.Point(173, 78)
    Me.numHaste.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
    Me.numHaste.Name = "numHaste"
    Me.numHaste.Size = New System.Drawing.Size(52, 20)
    Me.numHaste.TabIndex = 6
    Me.numHaste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numHaste, "The number of ability points you have in Haste.")
    '
    'picShadowVeil
    '
    Me.picShadowVeil.Image = Global.EH_Calculator.My.Resources.Resources.shadowveil
    Me.picShadowVeil.Location = New System.Drawing.Point(137, 114)
    Me.picShadowVeil.Name = "picShadowVeil"
    Me.picShadowVeil.Size = New System.Drawing.Size(30, 32)
    Me.picShadowVeil.TabIndex = 27
    Me.picShadowVeil.TabStop = False
    Me.ToolTips.SetToolTip(Me.picShadowVeil, "The number of ability points you have in Shadow Veil")
    '
    'picHaste
    '
    Me.picHaste.Image = Global.EH_Calculator.My.Resources.Resources.haste
    Me.picHaste.Location = New System.Drawing.Point(137, 78)
    Me.picHaste.Name = "picHaste"
    Me.picHaste.Size = New System.Drawing.Size(30, 32)
    Me.picHaste.TabIndex = 26
    Me.picHaste.TabStop = False
    Me.ToolTips.SetToolTip(Me.picHaste, "The number of ability points you have in Haste.")
    '
    'tabPrimaryAttributes
    '
    Me.tabPrimaryAttributes.Controls.Add(Me.numSnowflakeWIS)
    Me.tabPrimaryAttributes.Controls.Add(Me.numSnowflakeINT)
    Me.tabPrimaryAttributes.Controls.Add(Me.numSnowflakeEND)
    Me.tabPrimaryAttributes.Controls.Add(Me.numSnowflakeAGI)
    Me.tabPrimaryAttributes.Controls.Add(Me.numSnowflakeDEX)
    Me.tabPrimaryAttributes.Controls.Add(Me.numSnowflakeSTR)
    Me.tabPrimaryAttributes.Controls.Add(Me.Label2)
    Me.tabPrimaryAttributes.Controls.Add(Me.Label1)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblPlus2)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblPlus1)
    Me.tabPrimaryAttributes.Controls.Add(Me.numWISPlus)
    Me.tabPrimaryAttributes.Controls.Add(Me.numINTPlus)
    Me.tabPrimaryAttributes.Controls.Add(Me.numENDPlus)
    Me.tabPrimaryAttributes.Controls.Add(Me.numAGIPlus)
    Me.tabPrimaryAttributes.Controls.Add(Me.numDEXPlus)
    Me.tabPrimaryAttributes.Controls.Add(Me.numSTRPlus)
    Me.tabPrimaryAttributes.Controls.Add(Me.numLevel)
    Me.tabPrimaryAttributes.Controls.Add(Me.numPower)
    Me.tabPrimaryAttributes.Controls.Add(Me.numWIS)
    Me.tabPrimaryAttributes.Controls.Add(Me.numINT)
    Me.tabPrimaryAttributes.Controls.Add(Me.numEND)
    Me.tabPrimaryAttributes.Controls.Add(Me.numAGI)
    Me.tabPrimaryAttributes.Controls.Add(Me.numDEX)
    Me.tabPrimaryAttributes.Controls.Add(Me.numSTR)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblPower)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblLvl)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblWIS)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblINT)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblEND)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblAGI)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblDEX)
    Me.tabPrimaryAttributes.Controls.Add(Me.lblSTR)
    Me.tabPrimaryAttributes.Location = New System.Drawing.Point(4, 22)
    Me.tabPrimaryAttributes.Name = "tabPrimaryAttributes"
    Me.tabPrimaryAttributes.Padding = New System.Windows.Forms.Padding(3)
    Me.tabPrimaryAttributes.Size = New System.Drawing.Size(437, 158)
    Me.tabPrimaryAttributes.TabIndex = 0
    Me.tabPrimaryAttributes.Text = "Primary Attributes"
    Me.ToolTips.SetToolTip(Me.tabPrimaryAttributes, "Your primary attributes shown on the Character Page of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hentai Verse. Allows you to experime" & _
            "nt with the values" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to determine your final stats.")
    Me.tabPrimaryAttributes.UseVisualStyleBackColor = True
    '
    'numSnowflakeWIS
    '
    Me.numSnowflakeWIS.Location = New System.Drawing.Point(382, 89)
    Me.numSnowflakeWIS.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
    Me.numSnowflakeWIS.Name = "numSnowflakeWIS"
    Me.numSnowflakeWIS.Size = New System.Drawing.Size(33, 20)
    Me.numSnowflakeWIS.TabIndex = 19
    '
    'numSnowflakeINT
    '
    Me.numSnowflakeINT.Location = New System.Drawing.Point(382, 63)
    Me.numSnowflakeINT.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
    Me.numSnowflakeINT.Name = "numSnowflakeINT"
    Me.numSnowflakeINT.Size = New System.Drawing.Size(33, 20)
    Me.numSnowflakeINT.TabIndex = 16
    '
    'numSnowflakeEND
    '
    Me.numSnowflakeEND.Location = New System.Drawing.Point(382, 37)
    Me.numSnowflakeEND.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
    Me.numSnowflakeEND.Name = "numSnowflakeEND"
    Me.numSnowflakeEND.Size = New System.Drawing.Size(33, 20)
    Me.numSnowflakeEND.TabIndex = 13
    '
    'numSnowflakeAGI
    '
    Me.numSnowflakeAGI.Location = New System.Drawing.Point(166, 90)
    Me.numSnowflakeAGI.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
    Me.numSnowflakeAGI.Name = "numSnowflakeAGI"
    Me.numSnowflakeAGI.Size = New System.Drawing.Size(33, 20)
    Me.numSnowflakeAGI.TabIndex = 10
    '
    'numSnowflakeDEX
    '
    Me.numSnowflakeDEX.Location = New System.Drawing.Point(166, 64)
    Me.numSnowflakeDEX.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
    Me.numSnowflakeDEX.Name = "numSnowflakeDEX"
    Me.numSnowflakeDEX.Size = New System.Drawing.Size(33, 20)
    Me.numSnowflakeDEX.TabIndex = 7
    '
    'numSnowflakeSTR
    '
    Me.numSnowflakeSTR.Location = New System.Drawing.Point(166, 38)
    Me.numSnowflakeSTR.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
    Me.numSnowflakeSTR.Name = "numSnowflakeSTR"
    Me.numSnowflakeSTR.Size = New System.Drawing.Size(33, 20)
    Me.numSnowflakeSTR.TabIndex = 4
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.Red
    Me.Label2.Location = New System.Drawing.Point(388, 15)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(15, 13)
    Me.Label2.TabIndex = 40
    Me.Label2.Text = "S"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Red
    Me.Label1.Location = New System.Drawing.Point(174, 15)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(15, 13)
    Me.Label1.TabIndex = 39
    Me.Label1.Text = "S"
    '
    'lblPlus2
    '
    Me.lblPlus2.AutoSize = True
    Me.lblPlus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPlus2.Location = New System.Drawing.Point(340, 15)
    Me.lblPlus2.Name = "lblPlus2"
    Me.lblPlus2.Size = New System.Drawing.Size(14, 13)
    Me.lblPlus2.TabIndex = 23
    Me.lblPlus2.Text = "+"
    '
    'lblPlus1
    '
    Me.lblPlus1.AutoSize = True
    Me.lblPlus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPlus1.Location = New System.Drawing.Point(126, 15)
    Me.lblPlus1.Name = "lblPlus1"
    Me.lblPlus1.Size = New System.Drawing.Size(14, 13)
    Me.lblPlus1.TabIndex = 19
    Me.lblPlus1.Text = "+"
    '
    'numWISPlus
    '
    Me.numWISPlus.Location = New System.Drawing.Point(324, 89)
    Me.numWISPlus.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numWISPlus.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
    Me.numWISPlus.Name = "numWISPlus"
    Me.numWISPlus.Size = New System.Drawing.Size(52, 20)
    Me.numWISPlus.TabIndex = 18
    Me.numWISPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numINTPlus
    '
    Me.numINTPlus.Location = New System.Drawing.Point(324, 63)
    Me.numINTPlus.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numINTPlus.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
    Me.numINTPlus.Name = "numINTPlus"
    Me.numINTPlus.Size = New System.Drawing.Size(52, 20)
    Me.numINTPlus.TabIndex = 15
    Me.numINTPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numENDPlus
    '
    Me.numENDPlus.Location = New System.Drawing.Point(324, 37)
    Me.numENDPlus.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numENDPlus.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
    Me.numENDPlus.Name = "numENDPlus"
    Me.numENDPlus.Size = New System.Drawing.Size(52, 20)
    Me.numENDPlus.TabIndex = 12
    Me.numENDPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numAGIPlus
    '
    Me.numAGIPlus.Location = New System.Drawing.Point(108, 90)
    Me.numAGIPlus.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numAGIPlus.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
    Me.numAGIPlus.Name = "numAGIPlus"
    Me.numAGIPlus.Size = New System.Drawing.Size(52, 20)
    Me.numAGIPlus.TabIndex = 9
    Me.numAGIPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numDEXPlus
    '
    Me.numDEXPlus.Location = New System.Drawing.Point(108, 64)
    Me.numDEXPlus.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numDEXPlus.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
    Me.numDEXPlus.Name = "numDEXPlus"
    Me.numDEXPlus.Size = New System.Drawing.Size(52, 20)
    Me.numDEXPlus.TabIndex = 6
    Me.numDEXPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numSTRPlus
    '
    Me.numSTRPlus.Location = New System.Drawing.Point(108, 38)
    Me.numSTRPlus.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numSTRPlus.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
    Me.numSTRPlus.Name = "numSTRPlus"
    Me.numSTRPlus.Size = New System.Drawing.Size(52, 20)
    Me.numSTRPlus.TabIndex = 3
    Me.numSTRPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numLevel
    '
    Me.numLevel.Location = New System.Drawing.Point(50, 12)
    Me.numLevel.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numLevel.Name = "numLevel"
    Me.numLevel.Size = New System.Drawing.Size(52, 20)
    Me.numLevel.TabIndex = 0
    Me.numLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numPower
    '
    Me.numPower.Location = New System.Drawing.Point(266, 13)
    Me.numPower.Maximum = New Decimal(New Integer() {90000, 0, 0, 0})
    Me.numPower.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.numPower.Name = "numPower"
    Me.numPower.Size = New System.Drawing.Size(52, 20)
    Me.numPower.TabIndex = 1
    Me.numPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.numPower.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'numWIS
    '
    Me.numWIS.Location = New System.Drawing.Point(266, 90)
    Me.numWIS.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numWIS.Name = "numWIS"
    Me.numWIS.Size = New System.Drawing.Size(52, 20)
    Me.numWIS.TabIndex = 17
    Me.numWIS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numINT
    '
    Me.numINT.Location = New System.Drawing.Point(266, 64)
    Me.numINT.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numINT.Name = "numINT"
    Me.numINT.Size = New System.Drawing.Size(52, 20)
    Me.numINT.TabIndex = 14
    Me.numINT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numEND
    '
    Me.numEND.Location = New System.Drawing.Point(266, 38)
    Me.numEND.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numEND.Name = "numEND"
    Me.numEND.Size = New System.Drawing.Size(52, 20)
    Me.numEND.TabIndex = 11
    Me.numEND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numAGI
    '
    Me.numAGI.Location = New System.Drawing.Point(50, 90)
    Me.numAGI.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numAGI.Name = "numAGI"
    Me.numAGI.Size = New System.Drawing.Size(52, 20)
    Me.numAGI.TabIndex = 8
    Me.numAGI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numDEX
    '
    Me.numDEX.Location = New System.Drawing.Point(50, 64)
    Me.numDEX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numDEX.Name = "numDEX"
    Me.numDEX.Size = New System.Drawing.Size(52, 20)
    Me.numDEX.TabIndex = 5
    Me.numDEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numSTR
    '
    Me.numSTR.Location = New System.Drawing.Point(50, 38)
    Me.numSTR.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numSTR.Name = "numSTR"
    Me.numSTR.Size = New System.Drawing.Size(52, 20)
    Me.numSTR.TabIndex = 2
    Me.numSTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblPower
    '
    Me.lblPower.AutoSize = True
    Me.lblPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPower.Location = New System.Drawing.Point(218, 15)
    Me.lblPower.Name = "lblPower"
    Me.lblPower.Size = New System.Drawing.Size(42, 13)
    Me.lblPower.TabIndex = 20
    Me.lblPower.Text = "Power"
    '
    'lblLvl
    '
    Me.lblLvl.AutoSize = True
    Me.lblLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblLvl.Location = New System.Drawing.Point(6, 15)
    Me.lblLvl.Name = "lblLvl"
    Me.lblLvl.Size = New System.Drawing.Size(38, 13)
    Me.lblLvl.TabIndex = 15
    Me.lblLvl.Text = "Level"
    '
    'lblWIS
    '
    Me.lblWIS.AutoSize = True
    Me.lblWIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblWIS.Location = New System.Drawing.Point(218, 92)
    Me.lblWIS.Name = "lblWIS"
    Me.lblWIS.Size = New System.Drawing.Size(31, 13)
    Me.lblWIS.TabIndex = 38
    Me.lblWIS.Text = "WIS"
    '
    'lblINT
    '
    Me.lblINT.AutoSize = True
    Me.lblINT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblINT.Location = New System.Drawing.Point(218, 66)
    Me.lblINT.Name = "lblINT"
    Me.lblINT.Size = New System.Drawing.Size(28, 13)
    Me.lblINT.TabIndex = 35
    Me.lblINT.Text = "INT"
    '
    'lblEND
    '
    Me.lblEND.AutoSize = True
    Me.lblEND.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblEND.Location = New System.Drawing.Point(218, 38)
    Me.lblEND.Name = "lblEND"
    Me.lblEND.Size = New System.Drawing.Size(33, 13)
    Me.lblEND.TabIndex = 32
    Me.lblEND.Text = "END"
    '
    'lblAGI
    '
    Me.lblAGI.AutoSize = True
    Me.lblAGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAGI.Location = New System.Drawing.Point(6, 92)
    Me.lblAGI.Name = "lblAGI"
    Me.lblAGI.Size = New System.Drawing.Size(28, 13)
    Me.lblAGI.TabIndex = 28
    Me.lblAGI.Text = "AGI"
    '
    'lblDEX
    '
    Me.lblDEX.AutoSize = True
    Me.lblDEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDEX.Location = New System.Drawing.Point(6, 66)
    Me.lblDEX.Name = "lblDEX"
    Me.lblDEX.Size = New System.Drawing.Size(32, 13)
    Me.lblDEX.TabIndex = 30
    Me.lblDEX.Text = "DEX"
    '
    'lblSTR
    '
    Me.lblSTR.AutoSize = True
    Me.lblSTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSTR.Location = New System.Drawing.Point(6, 39)
    Me.lblSTR.Name = "lblSTR"
    Me.lblSTR.Size = New System.Drawing.Size(32, 13)
    Me.lblSTR.TabIndex = 26
    Me.lblSTR.Text = "STR"
    '
    'tabAbilities
    '
    Me.tabAbilities.Controls.Add(Me.numSpiritShield)
    Me.tabAbilities.Controls.Add(Me.picSpiritShield)
    Me.tabAbilities.Controls.Add(Me.numShadowVeil)
    Me.tabAbilities.Controls.Add(Me.numHaste)
    Me.tabAbilities.Controls.Add(Me.picShadowVeil)
    Me.tabAbilities.Controls.Add(Me.picHaste)
    Me.tabAbilities.Controls.Add(Me.numSparkofLife)
    Me.tabAbilities.Controls.Add(Me.numAbsorb)
    Me.tabAbilities.Controls.Add(Me.picSparkofLife)
    Me.tabAbilities.Controls.Add(Me.picAbsorb)
    Me.tabAbilities.Controls.Add(Me.picOCBoost)
    Me.tabAbilities.Controls.Add(Me.picSPTank)
    Me.tabAbilities.Controls.Add(Me.picMPTank)
    Me.tabAbilities.Controls.Add(Me.picHPTank)
    Me.tabAbilities.Controls.Add(Me.numOCTank)
    Me.tabAbilities.Controls.Add(Me.numMPTank)
    Me.tabAbilities.Controls.Add(Me.numSPTank)
    Me.tabAbilities.Controls.Add(Me.numHPTank)
    Me.tabAbilities.Location = New System.Drawing.Point(4, 22)
    Me.tabAbilities.Name = "tabAbilities"
    Me.tabAbilities.Padding = New System.Windows.Forms.Padding(3)
    Me.tabAbilities.Size = New System.Drawing.Size(437, 158)
    Me.tabAbilities.TabIndex = 1
    Me.tabAbilities.Text = "Abilities"
    Me.ToolTips.SetToolTip(Me.tabAbilities, "Provides an interface to specify what abilities you have and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "if you have more than one" & _
            " point invested in some. Used" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to help calculate Innate Arcana and other " & _
            "stats.")
    Me.tabAbilities.UseVisualStyleBackColor = True
    '
    'numSpiritShield
    '
    Me.numSpiritShield.Location = New System.Drawing.Point(304, 6)
    Me.numSpiritShield.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
    Me.numSpiritShield.Name = "numSpiritShield"
    Me.numSpiritShield.Size = New System.Drawing.Size(52, 20)
    Me.numSpiritShield.TabIndex = 8
    Me.numSpiritShield.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numSpiritShield, "The number of ability points you have in Shadow Viel")
    '
    'picSpiritShield
    '
    Me.picSpiritShield.Image = Global.EH_Calculator.My.Resources.Resources.SpiritShield
    Me.picSpiritShield.Location = New System.Drawing.Point(268, 6)
    Me.picSpiritShield.Name = "picSpiritShield"
    Me.picSpiritShield.Size = New System.Drawing.Size(30, 32)
    Me.picSpiritShield.TabIndex = 29
    Me.picSpiritShield.TabStop = False
    Me.ToolTips.SetToolTip(Me.picSpiritShield, "The number of ability points you have in Shadow Veil")
    '
    'numOCTank
    '
    Me.numOCTank.Location = New System.Drawing.Point(42, 114)
    Me.numOCTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numOCTank.Name = "numOCTank"
    Me.numOCTank.Size = New System.Drawing.Size(52, 20)
    Me.numOCTank.TabIndex = 3
    Me.numOCTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numOCTank, "The number of ability points you have in Overcharge Boost")
    '
    'numMPTank
    '
    Me.numMPTank.Location = New System.Drawing.Point(42, 42)
    Me.numMPTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numMPTank.Name = "numMPTank"
    Me.numMPTank.Size = New System.Drawing.Size(52, 20)
    Me.numMPTank.TabIndex = 1
    Me.numMPTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numMPTank, "The number of ability points you have in Magic Tank")
    '
    'numSPTank
    '
    Me.numSPTank.Location = New System.Drawing.Point(42, 78)
    Me.numSPTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numSPTank.Name = "numSPTank"
    Me.numSPTank.Size = New System.Drawing.Size(52, 20)
    Me.numSPTank.TabIndex = 2
    Me.numSPTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numSPTank, "The number of ability points you have in Spirit Tank")
    '
    'numHPTank
    '
    Me.numHPTank.Location = New System.Drawing.Point(42, 6)
    Me.numHPTank.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numHPTank.Name = "numHPTank"
    Me.numHPTank.Size = New System.Drawing.Size(52, 20)
    Me.numHPTank.TabIndex = 0
    Me.numHPTank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numHPTank, "The number of ability points you have in Health Tank")
    '
    'tabEquipment
    '
    Me.tabEquipment.Controls.Add(Me.grpArmorProficiency)
    Me.tabEquipment.Controls.Add(Me.grpWeaponProficiency)
    Me.tabEquipment.Controls.Add(Me.btnMultiplicativeCalc)
    Me.tabEquipment.Location = New System.Drawing.Point(4, 22)
    Me.tabEquipment.Name = "tabEquipment"
    Me.tabEquipment.Size = New System.Drawing.Size(437, 158)
    Me.tabEquipment.TabIndex = 2
    Me.tabEquipment.Text = "Equipment"
    Me.ToolTips.SetToolTip(Me.tabEquipment, "Calculates your overall equipment bonus for stats that are calculated in a multi" & _
            "plicative fashion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(e.g. Accuracy, and Damage Mitigation)")
    Me.tabEquipment.UseVisualStyleBackColor = True
    '
    'grpArmorProficiency
    '
    Me.grpArmorProficiency.Controls.Add(Me.numShieldProficiency)
    Me.grpArmorProficiency.Controls.Add(Me.numHeavyProficiency)
    Me.grpArmorProficiency.Controls.Add(Me.lblHeavyProficiency)
    Me.grpArmorProficiency.Controls.Add(Me.lblLightProficiency)
    Me.grpArmorProficiency.Controls.Add(Me.numLightProficiency)
    Me.grpArmorProficiency.Controls.Add(Me.numClothProficiency)
    Me.grpArmorProficiency.Controls.Add(Me.lblShieldProficiency)
    Me.grpArmorProficiency.Controls.Add(Me.lblClothProficiency)
    Me.grpArmorProficiency.Location = New System.Drawing.Point(189, 3)
    Me.grpArmorProficiency.Name = "grpArmorProficiency"
    Me.grpArmorProficiency.Size = New System.Drawing.Size(149, 152)
    Me.grpArmorProficiency.TabIndex = 1
    Me.grpArmorProficiency.TabStop = False
    Me.grpArmorProficiency.Text = "Armor Proficiency"
    '
    'numShieldProficiency
    '
    Me.numShieldProficiency.DecimalPlaces = 2
    Me.numShieldProficiency.Location = New System.Drawing.Point(78, 17)
    Me.numShieldProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numShieldProficiency.Name = "numShieldProficiency"
    Me.numShieldProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numShieldProficiency.TabIndex = 0
    Me.ToolTips.SetToolTip(Me.numShieldProficiency, "The interference value shown on the Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page only shows up to a single decim" & _
            "al place while" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the system uses 2 decimal places. This WILL slightly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alter results.")
    '
    'numHeavyProficiency
    '
    Me.numHeavyProficiency.DecimalPlaces = 2
    Me.numHeavyProficiency.Location = New System.Drawing.Point(78, 98)
    Me.numHeavyProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numHeavyProficiency.Name = "numHeavyProficiency"
    Me.numHeavyProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numHeavyProficiency.TabIndex = 3
    '
    'lblHeavyProficiency
    '
    Me.lblHeavyProficiency.AutoSize = True
    Me.lblHeavyProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHeavyProficiency.Location = New System.Drawing.Point(6, 100)
    Me.lblHeavyProficiency.Name = "lblHeavyProficiency"
    Me.lblHeavyProficiency.Size = New System.Drawing.Size(43, 13)
    Me.lblHeavyProficiency.TabIndex = 54
    Me.lblHeavyProficiency.Text = "Heavy"
    Me.ToolTips.SetToolTip(Me.lblHeavyProficiency, "The interference value shown on the Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page only shows up to a single decim" & _
            "al place while" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the system uses 2 decimal places. This WILL slightly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alter results.")
    '
    'lblLightProficiency
    '
    Me.lblLightProficiency.AutoSize = True
    Me.lblLightProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblLightProficiency.Location = New System.Drawing.Point(6, 73)
    Me.lblLightProficiency.Name = "lblLightProficiency"
    Me.lblLightProficiency.Size = New System.Drawing.Size(35, 13)
    Me.lblLightProficiency.TabIndex = 53
    Me.lblLightProficiency.Text = "Light"
    '
    'numLightProficiency
    '
    Me.numLightProficiency.DecimalPlaces = 2
    Me.numLightProficiency.Location = New System.Drawing.Point(78, 71)
    Me.numLightProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numLightProficiency.Name = "numLightProficiency"
    Me.numLightProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numLightProficiency.TabIndex = 2
    '
    'numClothProficiency
    '
    Me.numClothProficiency.DecimalPlaces = 2
    Me.numClothProficiency.Location = New System.Drawing.Point(78, 44)
    Me.numClothProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numClothProficiency.Name = "numClothProficiency"
    Me.numClothProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numClothProficiency.TabIndex = 1
    '
    'lblShieldProficiency
    '
    Me.lblShieldProficiency.AutoSize = True
    Me.lblShieldProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblShieldProficiency.Location = New System.Drawing.Point(6, 19)
    Me.lblShieldProficiency.Name = "lblShieldProficiency"
    Me.lblShieldProficiency.Size = New System.Drawing.Size(42, 13)
    Me.lblShieldProficiency.TabIndex = 52
    Me.lblShieldProficiency.Text = "Shield"
    '
    'lblClothProficiency
    '
    Me.lblClothProficiency.AutoSize = True
    Me.lblClothProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblClothProficiency.Location = New System.Drawing.Point(6, 46)
    Me.lblClothProficiency.Name = "lblClothProficiency"
    Me.lblClothProficiency.Size = New System.Drawing.Size(36, 13)
    Me.lblClothProficiency.TabIndex = 51
    Me.lblClothProficiency.Text = "Cloth"
    '
    'grpWeaponProficiency
    '
    Me.grpWeaponProficiency.Controls.Add(Me.numOnehandedProficiency)
    Me.grpWeaponProficiency.Controls.Add(Me.numStaffProficiency)
    Me.grpWeaponProficiency.Controls.Add(Me.lblStaff)
    Me.grpWeaponProficiency.Controls.Add(Me.lblDualWielding)
    Me.grpWeaponProficiency.Controls.Add(Me.numDualwieldingProficiency)
    Me.grpWeaponProficiency.Controls.Add(Me.numTwohandedProficiency)
    Me.grpWeaponProficiency.Controls.Add(Me.lblOnehanded)
    Me.grpWeaponProficiency.Controls.Add(Me.lblTwoHanded)
    Me.grpWeaponProficiency.Location = New System.Drawing.Point(3, 3)
    Me.grpWeaponProficiency.Name = "grpWeaponProficiency"
    Me.grpWeaponProficiency.Size = New System.Drawing.Size(180, 152)
    Me.grpWeaponProficiency.TabIndex = 0
    Me.grpWeaponProficiency.TabStop = False
    Me.grpWeaponProficiency.Text = "Weapon Proficiency"
    '
    'numOnehandedProficiency
    '
    Me.numOnehandedProficiency.DecimalPlaces = 2
    Me.numOnehandedProficiency.Location = New System.Drawing.Point(110, 17)
    Me.numOnehandedProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numOnehandedProficiency.Name = "numOnehandedProficiency"
    Me.numOnehandedProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numOnehandedProficiency.TabIndex = 0
    Me.ToolTips.SetToolTip(Me.numOnehandedProficiency, "The interference value shown on the Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page only shows up to a single decim" & _
            "al place while" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the system uses 2 decimal places. This WILL slightly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alter results.")
    '
    'numStaffProficiency
    '
    Me.numStaffProficiency.DecimalPlaces = 2
    Me.numStaffProficiency.Location = New System.Drawing.Point(110, 98)
    Me.numStaffProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numStaffProficiency.Name = "numStaffProficiency"
    Me.numStaffProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numStaffProficiency.TabIndex = 3
    '
    'lblStaff
    '
    Me.lblStaff.AutoSize = True
    Me.lblStaff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblStaff.Location = New System.Drawing.Point(6, 100)
    Me.lblStaff.Name = "lblStaff"
    Me.lblStaff.Size = New System.Drawing.Size(34, 13)
    Me.lblStaff.TabIndex = 54
    Me.lblStaff.Text = "Staff"
    Me.ToolTips.SetToolTip(Me.lblStaff, "The interference value shown on the Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page only shows up to a single decim" & _
            "al place while" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the system uses 2 decimal places. This WILL slightly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alter results.")
    '
    'lblDualWielding
    '
    Me.lblDualWielding.AutoSize = True
    Me.lblDualWielding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDualWielding.Location = New System.Drawing.Point(6, 73)
    Me.lblDualWielding.Name = "lblDualWielding"
    Me.lblDualWielding.Size = New System.Drawing.Size(86, 13)
    Me.lblDualWielding.TabIndex = 53
    Me.lblDualWielding.Text = "Dual Wielding"
    '
    'numDualwieldingProficiency
    '
    Me.numDualwieldingProficiency.DecimalPlaces = 2
    Me.numDualwieldingProficiency.Location = New System.Drawing.Point(110, 71)
    Me.numDualwieldingProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numDualwieldingProficiency.Name = "numDualwieldingProficiency"
    Me.numDualwieldingProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numDualwieldingProficiency.TabIndex = 2
    '
    'numTwohandedProficiency
    '
    Me.numTwohandedProficiency.DecimalPlaces = 2
    Me.numTwohandedProficiency.Location = New System.Drawing.Point(110, 44)
    Me.numTwohandedProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numTwohandedProficiency.Name = "numTwohandedProficiency"
    Me.numTwohandedProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numTwohandedProficiency.TabIndex = 1
    '
    'lblOnehanded
    '
    Me.lblOnehanded.AutoSize = True
    Me.lblOnehanded.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblOnehanded.Location = New System.Drawing.Point(6, 19)
    Me.lblOnehanded.Name = "lblOnehanded"
    Me.lblOnehanded.Size = New System.Drawing.Size(76, 13)
    Me.lblOnehanded.TabIndex = 52
    Me.lblOnehanded.Text = "One-handed"
    '
    'lblTwoHanded
    '
    Me.lblTwoHanded.AutoSize = True
    Me.lblTwoHanded.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTwoHanded.Location = New System.Drawing.Point(6, 46)
    Me.lblTwoHanded.Name = "lblTwoHanded"
    Me.lblTwoHanded.Size = New System.Drawing.Size(77, 13)
    Me.lblTwoHanded.TabIndex = 51
    Me.lblTwoHanded.Text = "Two-handed"
    '
    'btnMultiplicativeCalc
    '
    Me.btnMultiplicativeCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnMultiplicativeCalc.Location = New System.Drawing.Point(344, 117)
    Me.btnMultiplicativeCalc.Name = "btnMultiplicativeCalc"
    Me.btnMultiplicativeCalc.Size = New System.Drawing.Size(90, 38)
    Me.btnMultiplicativeCalc.TabIndex = 2
    Me.btnMultiplicativeCalc.Text = "Multiplicative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculator"
    Me.ToolTips.SetToolTip(Me.btnMultiplicativeCalc, "Opens up the Multiplicative Stat Calculator which helps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "calculate things like attack accu" & _
            "racy and resist chances.")
    Me.btnMultiplicativeCalc.UseVisualStyleBackColor = True
    '
    'tabInnateArcana
    '
    Me.tabInnateArcana.Controls.Add(Me.grpProficiency)
    Me.tabInnateArcana.Controls.Add(Me.grpAutocastEnabled)
    Me.tabInnateArcana.Location = New System.Drawing.Point(4, 22)
    Me.tabInnateArcana.Name = "tabInnateArcana"
    Me.tabInnateArcana.Size = New System.Drawing.Size(437, 158)
    Me.tabInnateArcana.TabIndex = 3
    Me.tabInnateArcana.Text = "Innate Arcana"
    Me.ToolTips.SetToolTip(Me.tabInnateArcana, "Calculates your overall Innate Arcana upkeep cost when" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "using auto-cast. Also pr" & _
            "ovides insight into proficiency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "penalties when your interference exceed" & _
            "s 25.")
    Me.tabInnateArcana.UseVisualStyleBackColor = True
    '
    'grpProficiency
    '
    Me.grpProficiency.Controls.Add(Me.numInterference)
    Me.grpProficiency.Controls.Add(Me.lblInteferenceTitle)
    Me.grpProficiency.Controls.Add(Me.lblCurativeProficiency)
    Me.grpProficiency.Controls.Add(Me.numCurativeProficiency)
    Me.grpProficiency.Controls.Add(Me.lblDeprecatingProficiency)
    Me.grpProficiency.Controls.Add(Me.numDeprecatingProficiency)
    Me.grpProficiency.Controls.Add(Me.lblForbiddenProficiency)
    Me.grpProficiency.Controls.Add(Me.numForbiddenProficiency)
    Me.grpProficiency.Controls.Add(Me.lblDivineProficiency)
    Me.grpProficiency.Controls.Add(Me.numDivineProficiency)
    Me.grpProficiency.Controls.Add(Me.lblElementalProficiency)
    Me.grpProficiency.Controls.Add(Me.numElementalProficiency)
    Me.grpProficiency.Controls.Add(Me.lblSupportiveProficiency)
    Me.grpProficiency.Controls.Add(Me.numSupportiveProficiency)
    Me.grpProficiency.Location = New System.Drawing.Point(178, 5)
    Me.grpProficiency.Name = "grpProficiency"
    Me.grpProficiency.Size = New System.Drawing.Size(256, 150)
    Me.grpProficiency.TabIndex = 37
    Me.grpProficiency.TabStop = False
    Me.grpProficiency.Text = "Magic proficiency"
    '
    'numInterference
    '
    Me.numInterference.DecimalPlaces = 2
    Me.numInterference.Location = New System.Drawing.Point(9, 126)
    Me.numInterference.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numInterference.Name = "numInterference"
    Me.numInterference.Size = New System.Drawing.Size(61, 20)
    Me.numInterference.TabIndex = 13
    Me.ToolTips.SetToolTip(Me.numInterference, "The interference value shown on the Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page only shows up to a single decim" & _
            "al place while" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the system uses 2 decimal places. This WILL slightly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alter results.")
    '
    'lblInteferenceTitle
    '
    Me.lblInteferenceTitle.AutoSize = True
    Me.lblInteferenceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblInteferenceTitle.Location = New System.Drawing.Point(6, 110)
    Me.lblInteferenceTitle.Name = "lblInteferenceTitle"
    Me.lblInteferenceTitle.Size = New System.Drawing.Size(76, 13)
    Me.lblInteferenceTitle.TabIndex = 12
    Me.lblInteferenceTitle.Text = "Interference"
    Me.ToolTips.SetToolTip(Me.lblInteferenceTitle, "The interference value shown on the Equipment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page only shows up to a single decim" & _
            "al place while" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the system uses 2 decimal places. This WILL slightly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alter results.")
    '
    'lblCurativeProficiency
    '
    Me.lblCurativeProficiency.AutoSize = True
    Me.lblCurativeProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCurativeProficiency.Location = New System.Drawing.Point(169, 67)
    Me.lblCurativeProficiency.Name = "lblCurativeProficiency"
    Me.lblCurativeProficiency.Size = New System.Drawing.Size(54, 13)
    Me.lblCurativeProficiency.TabIndex = 10
    Me.lblCurativeProficiency.Text = "Curative"
    '
    'numCurativeProficiency
    '
    Me.numCurativeProficiency.DecimalPlaces = 2
    Me.numCurativeProficiency.Location = New System.Drawing.Point(172, 85)
    Me.numCurativeProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numCurativeProficiency.Name = "numCurativeProficiency"
    Me.numCurativeProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numCurativeProficiency.TabIndex = 11
    '
    'lblDeprecatingProficiency
    '
    Me.lblDeprecatingProficiency.AutoSize = True
    Me.lblDeprecatingProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDeprecatingProficiency.Location = New System.Drawing.Point(6, 67)
    Me.lblDeprecatingProficiency.Name = "lblDeprecatingProficiency"
    Me.lblDeprecatingProficiency.Size = New System.Drawing.Size(76, 13)
    Me.lblDeprecatingProficiency.TabIndex = 6
    Me.lblDeprecatingProficiency.Text = "Deprecating"
    '
    'numDeprecatingProficiency
    '
    Me.numDeprecatingProficiency.DecimalPlaces = 2
    Me.numDeprecatingProficiency.Location = New System.Drawing.Point(9, 85)
    Me.numDeprecatingProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numDeprecatingProficiency.Name = "numDeprecatingProficiency"
    Me.numDeprecatingProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numDeprecatingProficiency.TabIndex = 7
    '
    'lblForbiddenProficiency
    '
    Me.lblForbiddenProficiency.AutoSize = True
    Me.lblForbiddenProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblForbiddenProficiency.Location = New System.Drawing.Point(169, 18)
    Me.lblForbiddenProficiency.Name = "lblForbiddenProficiency"
    Me.lblForbiddenProficiency.Size = New System.Drawing.Size(63, 13)
    Me.lblForbiddenProficiency.TabIndex = 4
    Me.lblForbiddenProficiency.Text = "Forbidden"
    '
    'numForbiddenProficiency
    '
    Me.numForbiddenProficiency.DecimalPlaces = 2
    Me.numForbiddenProficiency.Location = New System.Drawing.Point(172, 36)
    Me.numForbiddenProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numForbiddenProficiency.Name = "numForbiddenProficiency"
    Me.numForbiddenProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numForbiddenProficiency.TabIndex = 5
    '
    'lblDivineProficiency
    '
    Me.lblDivineProficiency.AutoSize = True
    Me.lblDivineProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDivineProficiency.Location = New System.Drawing.Point(89, 18)
    Me.lblDivineProficiency.Name = "lblDivineProficiency"
    Me.lblDivineProficiency.Size = New System.Drawing.Size(43, 13)
    Me.lblDivineProficiency.TabIndex = 2
    Me.lblDivineProficiency.Text = "Divine"
    '
    'numDivineProficiency
    '
    Me.numDivineProficiency.DecimalPlaces = 2
    Me.numDivineProficiency.Location = New System.Drawing.Point(92, 36)
    Me.numDivineProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numDivineProficiency.Name = "numDivineProficiency"
    Me.numDivineProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numDivineProficiency.TabIndex = 3
    '
    'lblElementalProficiency
    '
    Me.lblElementalProficiency.AutoSize = True
    Me.lblElementalProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblElementalProficiency.Location = New System.Drawing.Point(6, 17)
    Me.lblElementalProficiency.Name = "lblElementalProficiency"
    Me.lblElementalProficiency.Size = New System.Drawing.Size(62, 13)
    Me.lblElementalProficiency.TabIndex = 0
    Me.lblElementalProficiency.Text = "Elemental"
    '
    'numElementalProficiency
    '
    Me.numElementalProficiency.DecimalPlaces = 2
    Me.numElementalProficiency.Location = New System.Drawing.Point(9, 36)
    Me.numElementalProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numElementalProficiency.Name = "numElementalProficiency"
    Me.numElementalProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numElementalProficiency.TabIndex = 1
    '
    'lblSupportiveProficiency
    '
    Me.lblSupportiveProficiency.AutoSize = True
    Me.lblSupportiveProficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSupportiveProficiency.Location = New System.Drawing.Point(89, 67)
    Me.lblSupportiveProficiency.Name = "lblSupportiveProficiency"
    Me.lblSupportiveProficiency.Size = New System.Drawing.Size(68, 13)
    Me.lblSupportiveProficiency.TabIndex = 8
    Me.lblSupportiveProficiency.Text = "Supportive"
    '
    'numSupportiveProficiency
    '
    Me.numSupportiveProficiency.DecimalPlaces = 2
    Me.numSupportiveProficiency.Location = New System.Drawing.Point(92, 85)
    Me.numSupportiveProficiency.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.numSupportiveProficiency.Name = "numSupportiveProficiency"
    Me.numSupportiveProficiency.Size = New System.Drawing.Size(61, 20)
    Me.numSupportiveProficiency.TabIndex = 9
    '
    'grpAutocastEnabled
    '
    Me.grpAutocastEnabled.Controls.Add(Me.chkInnateSpiritShield)
    Me.grpAutocastEnabled.Controls.Add(Me.chkInnateProtection)
    Me.grpAutocastEnabled.Controls.Add(Me.chkInnateSOL)
    Me.grpAutocastEnabled.Controls.Add(Me.numInnateAcaneLvl)
    Me.grpAutocastEnabled.Controls.Add(Me.chkInnateHaste)
    Me.grpAutocastEnabled.Controls.Add(Me.lblInnateArcaneLvl)
    Me.grpAutocastEnabled.Controls.Add(Me.chkInnateShadowVeil)
    Me.grpAutocastEnabled.Location = New System.Drawing.Point(9, 3)
    Me.grpAutocastEnabled.Name = "grpAutocastEnabled"
    Me.grpAutocastEnabled.Size = New System.Drawing.Size(163, 152)
    Me.grpAutocastEnabled.TabIndex = 36
    Me.grpAutocastEnabled.TabStop = False
    Me.grpAutocastEnabled.Text = "Autocasts Enabled"
    '
    'chkInnateSpiritShield
    '
    Me.chkInnateSpiritShield.AutoSize = True
    Me.chkInnateSpiritShield.Location = New System.Drawing.Point(6, 65)
    Me.chkInnateSpiritShield.Name = "chkInnateSpiritShield"
    Me.chkInnateSpiritShield.Size = New System.Drawing.Size(60, 17)
    Me.chkInnateSpiritShield.TabIndex = 4
    Me.chkInnateSpiritShield.Text = "S. Shld"
    Me.ToolTips.SetToolTip(Me.chkInnateSpiritShield, "Spirit Shield")
    Me.chkInnateSpiritShield.UseVisualStyleBackColor = True
    '
    'chkInnateProtection
    '
    Me.chkInnateProtection.AutoSize = True
    Me.chkInnateProtection.Location = New System.Drawing.Point(6, 19)
    Me.chkInnateProtection.Name = "chkInnateProtection"
    Me.chkInnateProtection.Size = New System.Drawing.Size(74, 17)
    Me.chkInnateProtection.TabIndex = 0
    Me.chkInnateProtection.Text = "Protection"
    Me.chkInnateProtection.UseVisualStyleBackColor = True
    '
    'chkInnateSOL
    '
    Me.chkInnateSOL.AutoSize = True
    Me.chkInnateSOL.Location = New System.Drawing.Point(86, 42)
    Me.chkInnateSOL.Name = "chkInnateSOL"
    Me.chkInnateSOL.Size = New System.Drawing.Size(74, 17)
    Me.chkInnateSOL.TabIndex = 3
    Me.chkInnateSOL.Text = "Sp. of Life"
    Me.ToolTips.SetToolTip(Me.chkInnateSOL, "Spark of Life")
    Me.chkInnateSOL.UseVisualStyleBackColor = True
    '
    'numInnateAcaneLvl
    '
    Me.numInnateAcaneLvl.Location = New System.Drawing.Point(89, 118)
    Me.numInnateAcaneLvl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
    Me.numInnateAcaneLvl.Name = "numInnateAcaneLvl"
    Me.numInnateAcaneLvl.Size = New System.Drawing.Size(41, 20)
    Me.numInnateAcaneLvl.TabIndex = 5
    Me.ToolTips.SetToolTip(Me.numInnateAcaneLvl, "The level of Innate Arcana you have unlocked.")
    '
    'chkInnateHaste
    '
    Me.chkInnateHaste.AutoSize = True
    Me.chkInnateHaste.Location = New System.Drawing.Point(86, 19)
    Me.chkInnateHaste.Name = "chkInnateHaste"
    Me.chkInnateHaste.Size = New System.Drawing.Size(54, 17)
    Me.chkInnateHaste.TabIndex = 1
    Me.chkInnateHaste.Text = "Haste"
    Me.chkInnateHaste.UseVisualStyleBackColor = True
    '
    'lblInnateArcaneLvl
    '
    Me.lblInnateArcaneLvl.AutoSize = True
    Me.lblInnateArcaneLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblInnateArcaneLvl.Location = New System.Drawing.Point(3, 120)
    Me.lblInnateArcaneLvl.Name = "lblInnateArcaneLvl"
    Me.lblInnateArcaneLvl.Size = New System.Drawing.Size(80, 13)
    Me.lblInnateArcaneLvl.TabIndex = 5
    Me.lblInnateArcaneLvl.Text = "Innate A. Lvl"
    Me.ToolTips.SetToolTip(Me.lblInnateArcaneLvl, "The level of Innate Arcana you have unlocked.")
    '
    'chkInnateShadowVeil
    '
    Me.chkInnateShadowVeil.AutoSize = True
    Me.chkInnateShadowVeil.Location = New System.Drawing.Point(6, 42)
    Me.chkInnateShadowVeil.Name = "chkInnateShadowVeil"
    Me.chkInnateShadowVeil.Size = New System.Drawing.Size(56, 17)
    Me.chkInnateShadowVeil.TabIndex = 2
    Me.chkInnateShadowVeil.Text = "S. Veil"
    Me.ToolTips.SetToolTip(Me.chkInnateShadowVeil, "Shadow Veil")
    Me.chkInnateShadowVeil.UseVisualStyleBackColor = True
    '
    'tabAvoidance
    '
    Me.tabAvoidance.Controls.Add(Me.grpEquipAvoidance)
    Me.tabAvoidance.Controls.Add(Me.grpAbilitiesAvoidance)
    Me.tabAvoidance.Controls.Add(Me.grpMobHitChance)
    Me.tabAvoidance.Location = New System.Drawing.Point(4, 22)
    Me.tabAvoidance.Name = "tabAvoidance"
    Me.tabAvoidance.Size = New System.Drawing.Size(437, 158)
    Me.tabAvoidance.TabIndex = 4
    Me.tabAvoidance.Text = "Avoidance"
    Me.ToolTips.SetToolTip(Me.tabAvoidance, "Estimates your chance of avoiding attacks")
    Me.tabAvoidance.UseVisualStyleBackColor = True
    '
    'grpEquipAvoidance
    '
    Me.grpEquipAvoidance.Controls.Add(Me.lblEvade)
    Me.grpEquipAvoidance.Controls.Add(Me.lblParry)
    Me.grpEquipAvoidance.Controls.Add(Me.lblBlock)
    Me.grpEquipAvoidance.Controls.Add(Me.numResist)
    Me.grpEquipAvoidance.Controls.Add(Me.numEvade)
    Me.grpEquipAvoidance.Controls.Add(Me.lblResist)
    Me.grpEquipAvoidance.Controls.Add(Me.numBlock)
    Me.grpEquipAvoidance.Controls.Add(Me.numParry)
    Me.grpEquipAvoidance.Location = New System.Drawing.Point(183, 3)
    Me.grpEquipAvoidance.Name = "grpEquipAvoidance"
    Me.grpEquipAvoidance.Size = New System.Drawing.Size(173, 152)
    Me.grpEquipAvoidance.TabIndex = 86
    Me.grpEquipAvoidance.TabStop = False
    Me.grpEquipAvoidance.Text = "Equipment"
    '
    'numResist
    '
    Me.numResist.DecimalPlaces = 2
    Me.numResist.Location = New System.Drawing.Point(98, 94)
    Me.numResist.Name = "numResist"
    Me.numResist.Size = New System.Drawing.Size(60, 20)
    Me.numResist.TabIndex = 3
    Me.numResist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numEvade
    '
    Me.numEvade.DecimalPlaces = 2
    Me.numEvade.Location = New System.Drawing.Point(98, 16)
    Me.numEvade.Name = "numEvade"
    Me.numEvade.Size = New System.Drawing.Size(60, 20)
    Me.numEvade.TabIndex = 0
    Me.numEvade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numBlock
    '
    Me.numBlock.DecimalPlaces = 2
    Me.numBlock.Location = New System.Drawing.Point(98, 42)
    Me.numBlock.Name = "numBlock"
    Me.numBlock.Size = New System.Drawing.Size(60, 20)
    Me.numBlock.TabIndex = 1
    Me.numBlock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'numParry
    '
    Me.numParry.DecimalPlaces = 2
    Me.numParry.Location = New System.Drawing.Point(98, 68)
    Me.numParry.Name = "numParry"
    Me.numParry.Size = New System.Drawing.Size(60, 20)
    Me.numParry.TabIndex = 2
    Me.numParry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'grpAbilitiesAvoidance
    '
    Me.grpAbilitiesAvoidance.Controls.Add(Me.lblShadowVeilAvoidanceTitle)
    Me.grpAbilitiesAvoidance.Controls.Add(Me.numShadowVeilAvoidance)
    Me.grpAbilitiesAvoidance.Location = New System.Drawing.Point(3, 86)
    Me.grpAbilitiesAvoidance.Name = "grpAbilitiesAvoidance"
    Me.grpAbilitiesAvoidance.Size = New System.Drawing.Size(174, 69)
    Me.grpAbilitiesAvoidance.TabIndex = 85
    Me.grpAbilitiesAvoidance.TabStop = False
    Me.grpAbilitiesAvoidance.Text = "Abilities"
    '
    'numShadowVeilAvoidance
    '
    Me.numShadowVeilAvoidance.DecimalPlaces = 2
    Me.numShadowVeilAvoidance.Location = New System.Drawing.Point(108, 15)
    Me.numShadowVeilAvoidance.Name = "numShadowVeilAvoidance"
    Me.numShadowVeilAvoidance.Size = New System.Drawing.Size(60, 20)
    Me.numShadowVeilAvoidance.TabIndex = 0
    Me.numShadowVeilAvoidance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numShadowVeilAvoidance, "Input how much Shadow Veil increases your evasion here to see your Physical Avoid" & _
            "ance with it active." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modifying your Supportive Proficiency automatical" & _
            "ly calculates and inputs your value.")
    '
    'grpMobHitChance
    '
    Me.grpMobHitChance.Controls.Add(Me.numMobHitChanceMagical)
    Me.grpMobHitChance.Controls.Add(Me.numMobHitChancePhysical)
    Me.grpMobHitChance.Controls.Add(Me.lblMobHitChanceMagical)
    Me.grpMobHitChance.Controls.Add(Me.lblMobHitChancePhysical)
    Me.grpMobHitChance.Location = New System.Drawing.Point(3, 3)
    Me.grpMobHitChance.Name = "grpMobHitChance"
    Me.grpMobHitChance.Size = New System.Drawing.Size(174, 78)
    Me.grpMobHitChance.TabIndex = 84
    Me.grpMobHitChance.TabStop = False
    Me.grpMobHitChance.Text = "Mob Hit Chance"
    '
    'numMobHitChanceMagical
    '
    Me.numMobHitChanceMagical.DecimalPlaces = 2
    Me.numMobHitChanceMagical.Location = New System.Drawing.Point(108, 42)
    Me.numMobHitChanceMagical.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
    Me.numMobHitChanceMagical.Minimum = New Decimal(New Integer() {75, 0, 0, 0})
    Me.numMobHitChanceMagical.Name = "numMobHitChanceMagical"
    Me.numMobHitChanceMagical.Size = New System.Drawing.Size(60, 20)
    Me.numMobHitChanceMagical.TabIndex = 1
    Me.numMobHitChanceMagical.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numMobHitChanceMagical, "Enemy magical attack accuracy. Note: This can be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estimated from your base magic accuracy e" & _
            "xcluding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "equipment and aura bonuses to stats.")
    Me.numMobHitChanceMagical.Value = New Decimal(New Integer() {75, 0, 0, 0})
    '
    'numMobHitChancePhysical
    '
    Me.numMobHitChancePhysical.DecimalPlaces = 2
    Me.numMobHitChancePhysical.Location = New System.Drawing.Point(108, 16)
    Me.numMobHitChancePhysical.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
    Me.numMobHitChancePhysical.Minimum = New Decimal(New Integer() {75, 0, 0, 0})
    Me.numMobHitChancePhysical.Name = "numMobHitChancePhysical"
    Me.numMobHitChancePhysical.Size = New System.Drawing.Size(60, 20)
    Me.numMobHitChancePhysical.TabIndex = 0
    Me.numMobHitChancePhysical.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTips.SetToolTip(Me.numMobHitChancePhysical, "Enemy physical attack accuracy. Note: This can be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estimated from your base attack accurac" & _
            "y excluding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "equipment and aura bonuses to stats.")
    Me.numMobHitChancePhysical.Value = New Decimal(New Integer() {75, 0, 0, 0})
    '
    'lblMobHitChanceMagical
    '
    Me.lblMobHitChanceMagical.AutoSize = True
    Me.lblMobHitChanceMagical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMobHitChanceMagical.Location = New System.Drawing.Point(6, 44)
    Me.lblMobHitChanceMagical.Name = "lblMobHitChanceMagical"
    Me.lblMobHitChanceMagical.Size = New System.Drawing.Size(51, 13)
    Me.lblMobHitChanceMagical.TabIndex = 84
    Me.lblMobHitChanceMagical.Text = "Magical"
    Me.ToolTips.SetToolTip(Me.lblMobHitChanceMagical, "Enemy magical attack accuracy. Note: This can be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estimated from your base magic accuracy e" & _
            "xcluding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "equipment and aura bonuses to stats.")
    '
    'lblMobHitChancePhysical
    '
    Me.lblMobHitChancePhysical.AutoSize = True
    Me.lblMobHitChancePhysical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMobHitChancePhysical.Location = New System.Drawing.Point(6, 18)
    Me.lblMobHitChancePhysical.Name = "lblMobHitChancePhysical"
    Me.lblMobHitChancePhysical.Size = New System.Drawing.Size(54, 13)
    Me.lblMobHitChancePhysical.TabIndex = 83
    Me.lblMobHitChancePhysical.Text = "Physical"
    Me.ToolTips.SetToolTip(Me.lblMobHitChancePhysical, "Enemy physical attack accuracy. Note: This can be" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estimated from your base attack accurac" & _
            "y excluding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "equipment and aura bonuses to stats.")
    '
    'lblInnateUpkeepActualTitle
    '
    Me.lblInnateUpkeepActualTitle.AutoSize = True
    Me.lblInnateUpkeepActualTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblInnateUpkeepActualTitle.Location = New System.Drawing.Point(249, 32)
    Me.lblInnateUpkeepActualTitle.Name = "lblInnateUpkeepActualTitle"
    Me.lblInnateUpkeepActualTitle.Size = New System.Drawing.Size(115, 13)
    Me.lblInnateUpkeepActualTitle.TabIndex = 88
    Me.lblInnateUpkeepActualTitle.Text = "Actual I.A. Upkeep"
    Me.ToolTips.SetToolTip(Me.lblInnateUpkeepActualTitle, "I.A. Upkeep – MP Regen")
    '
    'lblRegenIITitle
    '
    Me.lblRegenIITitle.AutoSize = True
    Me.lblRegenIITitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblRegenIITitle.Location = New System.Drawing.Point(249, 168)
    Me.lblRegenIITitle.Name = "lblRegenIITitle"
    Me.lblRegenIITitle.Size = New System.Drawing.Size(102, 13)
    Me.lblRegenIITitle.TabIndex = 84
    Me.lblRegenIITitle.Text = "Regen II Amount"
    Me.ToolTips.SetToolTip(Me.lblRegenIITitle, "The amount of HP Regen II Gives per Turn")
    '
    'lblRegenITitle
    '
    Me.lblRegenITitle.AutoSize = True
    Me.lblRegenITitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblRegenITitle.Location = New System.Drawing.Point(249, 146)
    Me.lblRegenITitle.Name = "lblRegenITitle"
    Me.lblRegenITitle.Size = New System.Drawing.Size(98, 13)
    Me.lblRegenITitle.TabIndex = 82
    Me.lblRegenITitle.Text = "Regen I Amount"
    Me.ToolTips.SetToolTip(Me.lblRegenITitle, "The amount of HP Regen I Gives per Turn")
    '
    'lblOverwhelmingStrikesChanceTitle
    '
    Me.lblOverwhelmingStrikesChanceTitle.AutoSize = True
    Me.lblOverwhelmingStrikesChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblOverwhelmingStrikesChanceTitle.Location = New System.Drawing.Point(249, 10)
    Me.lblOverwhelmingStrikesChanceTitle.Name = "lblOverwhelmingStrikesChanceTitle"
    Me.lblOverwhelmingStrikesChanceTitle.Size = New System.Drawing.Size(110, 13)
    Me.lblOverwhelmingStrikesChanceTitle.TabIndex = 92
    Me.lblOverwhelmingStrikesChanceTitle.Text = "O. Strikes Chance"
    Me.ToolTips.SetToolTip(Me.lblOverwhelmingStrikesChanceTitle, "Overwhelming Strike Chance")
    '
    'tcOutput
    '
    Me.tcOutput.Controls.Add(Me.tabDerived)
    Me.tcOutput.Controls.Add(Me.tabFunFacts)
    Me.tcOutput.Controls.Add(Me.tabFunFacts2)
    Me.tcOutput.Controls.Add(Me.tabHealth)
    Me.tcOutput.Controls.Add(Me.tabMana)
    Me.tcOutput.Controls.Add(Me.tabSpirit)
    Me.tcOutput.Location = New System.Drawing.Point(12, 202)
    Me.tcOutput.Name = "tcOutput"
    Me.tcOutput.SelectedIndex = 0
    Me.tcOutput.Size = New System.Drawing.Size(526, 240)
    Me.tcOutput.TabIndex = 1
    '
    'tabDerived
    '
    Me.tabDerived.Controls.Add(Me.lblOvercharge)
    Me.tabDerived.Controls.Add(Me.lblSpiritRegen)
    Me.tabDerived.Controls.Add(Me.lblMagicRegen)
    Me.tabDerived.Controls.Add(Me.lblHealthRegen)
    Me.tabDerived.Controls.Add(Me.lblBarrierRating)
    Me.tabDerived.Controls.Add(Me.lblShieldRating)
    Me.tabDerived.Controls.Add(Me.lblMagicHitChance)
    Me.tabDerived.Controls.Add(Me.lblMagicCritChance)
    Me.tabDerived.Controls.Add(Me.lblActionSpeed)
    Me.tabDerived.Controls.Add(Me.lblSpiritPoints)
    Me.tabDerived.Controls.Add(Me.lblMagicPoints)
    Me.tabDerived.Controls.Add(Me.lblHealthPoints)
    Me.tabDerived.Controls.Add(Me.lblMagicRating)
    Me.tabDerived.Controls.Add(Me.lblAttackRating)
    Me.tabDerived.Controls.Add(Me.lblAttackCritChance)
    Me.tabDerived.Controls.Add(Me.lblAttackHitChance)
    Me.tabDerived.Controls.Add(Me.lblOverchargeTitle)
    Me.tabDerived.Controls.Add(Me.lblSpiritRegenTitle)
    Me.tabDerived.Controls.Add(Me.lblMagicRegenTitle)
    Me.tabDerived.Controls.Add(Me.lblHealthRegenTitle)
    Me.tabDerived.Controls.Add(Me.lblBarrierRatingTitle)
    Me.tabDerived.Controls.Add(Me.lblShieldRatingTitle)
    Me.tabDerived.Controls.Add(Me.lblMagicCritChanceTitle)
    Me.tabDerived.Controls.Add(Me.lblMagicHitChanceTitle)
    Me.tabDerived.Controls.Add(Me.lblActionSpeedTitle)
    Me.tabDerived.Controls.Add(Me.lblSpiritPointsTitle)
    Me.tabDerived.Controls.Add(Me.lblMagicPointsTitle)
    Me.tabDerived.Controls.Add(Me.lblHealthPointsTitle)
    Me.tabDerived.Controls.Add(Me.lblMagicRatingTitle)
    Me.tabDerived.Controls.Add(Me.lblAttackRatingTitle)
    Me.tabDerived.Controls.Add(Me.lblAttackCritChanceTitle)
    Me.tabDerived.Controls.Add(Me.lblAttackHitChanceTitle)
    Me.tabDerived.Location = New System.Drawing.Point(4, 22)
    Me.tabDerived.Name = "tabDerived"
    Me.tabDerived.Padding = New System.Windows.Forms.Padding(3)
    Me.tabDerived.Size = New System.Drawing.Size(518, 214)
    Me.tabDerived.TabIndex = 0
    Me.tabDerived.Text = "Derived Attributes"
    Me.tabDerived.ToolTipText = "Shows the Derived Attributes from your Primary Attributes"
    Me.tabDerived.UseVisualStyleBackColor = True
    '
    'lblOvercharge
    '
    Me.lblOvercharge.Location = New System.Drawing.Point(378, 168)
    Me.lblOvercharge.Name = "lblOvercharge"
    Me.lblOvercharge.Size = New System.Drawing.Size(41, 13)
    Me.lblOvercharge.TabIndex = 77
    Me.lblOvercharge.Text = "0"
    Me.lblOvercharge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSpiritRegen
    '
    Me.lblSpiritRegen.Location = New System.Drawing.Point(378, 145)
    Me.lblSpiritRegen.Name = "lblSpiritRegen"
    Me.lblSpiritRegen.Size = New System.Drawing.Size(41, 13)
    Me.lblSpiritRegen.TabIndex = 76
    Me.lblSpiritRegen.Text = "0"
    Me.lblSpiritRegen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMagicRegen
    '
    Me.lblMagicRegen.Location = New System.Drawing.Point(378, 122)
    Me.lblMagicRegen.Name = "lblMagicRegen"
    Me.lblMagicRegen.Size = New System.Drawing.Size(41, 13)
    Me.lblMagicRegen.TabIndex = 75
    Me.lblMagicRegen.Text = "0"
    Me.lblMagicRegen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHealthRegen
    '
    Me.lblHealthRegen.Location = New System.Drawing.Point(378, 99)
    Me.lblHealthRegen.Name = "lblHealthRegen"
    Me.lblHealthRegen.Size = New System.Drawing.Size(41, 13)
    Me.lblHealthRegen.TabIndex = 74
    Me.lblHealthRegen.Text = "0"
    Me.lblHealthRegen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblBarrierRating
    '
    Me.lblBarrierRating.Location = New System.Drawing.Point(347, 76)
    Me.lblBarrierRating.Name = "lblBarrierRating"
    Me.lblBarrierRating.Size = New System.Drawing.Size(72, 13)
    Me.lblBarrierRating.TabIndex = 73
    Me.lblBarrierRating.Text = "0"
    Me.lblBarrierRating.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblShieldRating
    '
    Me.lblShieldRating.Location = New System.Drawing.Point(350, 53)
    Me.lblShieldRating.Name = "lblShieldRating"
    Me.lblShieldRating.Size = New System.Drawing.Size(69, 13)
    Me.lblShieldRating.TabIndex = 72
    Me.lblShieldRating.Text = "0"
    Me.lblShieldRating.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMagicHitChance
    '
    Me.lblMagicHitChance.Location = New System.Drawing.Point(353, 7)
    Me.lblMagicHitChance.Name = "lblMagicHitChance"
    Me.lblMagicHitChance.Size = New System.Drawing.Size(66, 13)
    Me.lblMagicHitChance.TabIndex = 70
    Me.lblMagicHitChance.Text = "0"
    Me.lblMagicHitChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMagicCritChance
    '
    Me.lblMagicCritChance.Location = New System.Drawing.Point(356, 30)
    Me.lblMagicCritChance.Name = "lblMagicCritChance"
    Me.lblMagicCritChance.Size = New System.Drawing.Size(63, 13)
    Me.lblMagicCritChance.TabIndex = 69
    Me.lblMagicCritChance.Text = "0"
    Me.lblMagicCritChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblActionSpeed
    '
    Me.lblActionSpeed.Location = New System.Drawing.Point(146, 168)
    Me.lblActionSpeed.Name = "lblActionSpeed"
    Me.lblActionSpeed.Size = New System.Drawing.Size(41, 13)
    Me.lblActionSpeed.TabIndex = 68
    Me.lblActionSpeed.Text = "0"
    Me.lblActionSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSpiritPoints
    '
    Me.lblSpiritPoints.Location = New System.Drawing.Point(127, 145)
    Me.lblSpiritPoints.Name = "lblSpiritPoints"
    Me.lblSpiritPoints.Size = New System.Drawing.Size(60, 13)
    Me.lblSpiritPoints.TabIndex = 67
    Me.lblSpiritPoints.Text = "0"
    Me.lblSpiritPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMagicPoints
    '
    Me.lblMagicPoints.Location = New System.Drawing.Point(130, 122)
    Me.lblMagicPoints.Name = "lblMagicPoints"
    Me.lblMagicPoints.Size = New System.Drawing.Size(57, 13)
    Me.lblMagicPoints.TabIndex = 66
    Me.lblMagicPoints.Text = "0"
    Me.lblMagicPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHealthPoints
    '
    Me.lblHealthPoints.Location = New System.Drawing.Point(133, 99)
    Me.lblHealthPoints.Name = "lblHealthPoints"
    Me.lblHealthPoints.Size = New System.Drawing.Size(54, 13)
    Me.lblHealthPoints.TabIndex = 65
    Me.lblHealthPoints.Text = "0"
    Me.lblHealthPoints.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMagicRating
    '
    Me.lblMagicRating.Location = New System.Drawing.Point(146, 76)
    Me.lblMagicRating.Name = "lblMagicRating"
    Me.lblMagicRating.Size = New System.Drawing.Size(41, 13)
    Me.lblMagicRating.TabIndex = 64
    Me.lblMagicRating.Text = "0"
    Me.lblMagicRating.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAttackRating
    '
    Me.lblAttackRating.Location = New System.Drawing.Point(146, 53)
    Me.lblAttackRating.Name = "lblAttackRating"
    Me.lblAttackRating.Size = New System.Drawing.Size(41, 13)
    Me.lblAttackRating.TabIndex = 63
    Me.lblAttackRating.Text = "0"
    Me.lblAttackRating.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAttackCritChance
    '
    Me.lblAttackCritChance.Location = New System.Drawing.Point(126, 30)
    Me.lblAttackCritChance.Name = "lblAttackCritChance"
    Me.lblAttackCritChance.Size = New System.Drawing.Size(61, 13)
    Me.lblAttackCritChance.TabIndex = 61
    Me.lblAttackCritChance.Text = "0"
    Me.lblAttackCritChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAttackHitChance
    '
    Me.lblAttackHitChance.Location = New System.Drawing.Point(123, 7)
    Me.lblAttackHitChance.Name = "lblAttackHitChance"
    Me.lblAttackHitChance.Size = New System.Drawing.Size(64, 13)
    Me.lblAttackHitChance.TabIndex = 60
    Me.lblAttackHitChance.Text = "0"
    Me.lblAttackHitChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblOverchargeTitle
    '
    Me.lblOverchargeTitle.AutoSize = True
    Me.lblOverchargeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblOverchargeTitle.Location = New System.Drawing.Point(231, 168)
    Me.lblOverchargeTitle.Name = "lblOverchargeTitle"
    Me.lblOverchargeTitle.Size = New System.Drawing.Size(73, 13)
    Me.lblOverchargeTitle.TabIndex = 59
    Me.lblOverchargeTitle.Text = "Overcharge"
    '
    'lblSpiritRegenTitle
    '
    Me.lblSpiritRegenTitle.AutoSize = True
    Me.lblSpiritRegenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSpiritRegenTitle.Location = New System.Drawing.Point(231, 145)
    Me.lblSpiritRegenTitle.Name = "lblSpiritRegenTitle"
    Me.lblSpiritRegenTitle.Size = New System.Drawing.Size(77, 13)
    Me.lblSpiritRegenTitle.TabIndex = 58
    Me.lblSpiritRegenTitle.Text = "Spirit Regen"
    '
    'lblMagicRegenTitle
    '
    Me.lblMagicRegenTitle.AutoSize = True
    Me.lblMagicRegenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMagicRegenTitle.Location = New System.Drawing.Point(231, 122)
    Me.lblMagicRegenTitle.Name = "lblMagicRegenTitle"
    Me.lblMagicRegenTitle.Size = New System.Drawing.Size(82, 13)
    Me.lblMagicRegenTitle.TabIndex = 57
    Me.lblMagicRegenTitle.Text = "Magic Regen"
    '
    'lblHealthRegenTitle
    '
    Me.lblHealthRegenTitle.AutoSize = True
    Me.lblHealthRegenTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHealthRegenTitle.Location = New System.Drawing.Point(231, 99)
    Me.lblHealthRegenTitle.Name = "lblHealthRegenTitle"
    Me.lblHealthRegenTitle.Size = New System.Drawing.Size(85, 13)
    Me.lblHealthRegenTitle.TabIndex = 56
    Me.lblHealthRegenTitle.Text = "Health Regen"
    '
    'lblBarrierRatingTitle
    '
    Me.lblBarrierRatingTitle.AutoSize = True
    Me.lblBarrierRatingTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblBarrierRatingTitle.Location = New System.Drawing.Point(231, 76)
    Me.lblBarrierRatingTitle.Name = "lblBarrierRatingTitle"
    Me.lblBarrierRatingTitle.Size = New System.Drawing.Size(110, 13)
    Me.lblBarrierRatingTitle.TabIndex = 55
    Me.lblBarrierRatingTitle.Text = "Magical Mitigation"
    '
    'lblShieldRatingTitle
    '
    Me.lblShieldRatingTitle.AutoSize = True
    Me.lblShieldRatingTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblShieldRatingTitle.Location = New System.Drawing.Point(231, 53)
    Me.lblShieldRatingTitle.Name = "lblShieldRatingTitle"
    Me.lblShieldRatingTitle.Size = New System.Drawing.Size(113, 13)
    Me.lblShieldRatingTitle.TabIndex = 54
    Me.lblShieldRatingTitle.Text = "Physical Mitigation"
    '
    'lblMagicCritChanceTitle
    '
    Me.lblMagicCritChanceTitle.AutoSize = True
    Me.lblMagicCritChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMagicCritChanceTitle.Location = New System.Drawing.Point(231, 30)
    Me.lblMagicCritChanceTitle.Name = "lblMagicCritChanceTitle"
    Me.lblMagicCritChanceTitle.Size = New System.Drawing.Size(111, 13)
    Me.lblMagicCritChanceTitle.TabIndex = 52
    Me.lblMagicCritChanceTitle.Text = "Magic Crit Chance"
    '
    'lblMagicHitChanceTitle
    '
    Me.lblMagicHitChanceTitle.AutoSize = True
    Me.lblMagicHitChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMagicHitChanceTitle.Location = New System.Drawing.Point(231, 7)
    Me.lblMagicHitChanceTitle.Name = "lblMagicHitChanceTitle"
    Me.lblMagicHitChanceTitle.Size = New System.Drawing.Size(108, 13)
    Me.lblMagicHitChanceTitle.TabIndex = 51
    Me.lblMagicHitChanceTitle.Text = "Magic Hit Chance"
    '
    'lblActionSpeedTitle
    '
    Me.lblActionSpeedTitle.AutoSize = True
    Me.lblActionSpeedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblActionSpeedTitle.Location = New System.Drawing.Point(6, 168)
    Me.lblActionSpeedTitle.Name = "lblActionSpeedTitle"
    Me.lblActionSpeedTitle.Size = New System.Drawing.Size(83, 13)
    Me.lblActionSpeedTitle.TabIndex = 50
    Me.lblActionSpeedTitle.Text = "Action Speed"
    '
    'lblSpiritPointsTitle
    '
    Me.lblSpiritPointsTitle.AutoSize = True
    Me.lblSpiritPointsTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSpiritPointsTitle.Location = New System.Drawing.Point(6, 145)
    Me.lblSpiritPointsTitle.Name = "lblSpiritPointsTitle"
    Me.lblSpiritPointsTitle.Size = New System.Drawing.Size(75, 13)
    Me.lblSpiritPointsTitle.TabIndex = 49
    Me.lblSpiritPointsTitle.Text = "Spirit Points"
    '
    'lblMagicPointsTitle
    '
    Me.lblMagicPointsTitle.AutoSize = True
    Me.lblMagicPointsTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMagicPointsTitle.Location = New System.Drawing.Point(6, 122)
    Me.lblMagicPointsTitle.Name = "lblMagicPointsTitle"
    Me.lblMagicPointsTitle.Size = New System.Drawing.Size(80, 13)
    Me.lblMagicPointsTitle.TabIndex = 48
    Me.lblMagicPointsTitle.Text = "Magic Points"
    '
    'lblHealthPointsTitle
    '
    Me.lblHealthPointsTitle.AutoSize = True
    Me.lblHealthPointsTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHealthPointsTitle.Location = New System.Drawing.Point(6, 99)
    Me.lblHealthPointsTitle.Name = "lblHealthPointsTitle"
    Me.lblHealthPointsTitle.Size = New System.Drawing.Size(83, 13)
    Me.lblHealthPointsTitle.TabIndex = 47
    Me.lblHealthPointsTitle.Text = "Health Points"
    '
    'lblMagicRatingTitle
    '
    Me.lblMagicRatingTitle.AutoSize = True
    Me.lblMagicRatingTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMagicRatingTitle.Location = New System.Drawing.Point(6, 76)
    Me.lblMagicRatingTitle.Name = "lblMagicRatingTitle"
    Me.lblMagicRatingTitle.Size = New System.Drawing.Size(124, 13)
    Me.lblMagicRatingTitle.TabIndex = 46
    Me.lblMagicRatingTitle.Text = "Magical Attack Base"
    '
    'lblAttackRatingTitle
    '
    Me.lblAttackRatingTitle.AutoSize = True
    Me.lblAttackRatingTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAttackRatingTitle.Location = New System.Drawing.Point(6, 53)
    Me.lblAttackRatingTitle.Name = "lblAttackRatingTitle"
    Me.lblAttackRatingTitle.Size = New System.Drawing.Size(127, 13)
    Me.lblAttackRatingTitle.TabIndex = 45
    Me.lblAttackRatingTitle.Text = "Physical Attack Base"
    '
    'lblAttackCritChanceTitle
    '
    Me.lblAttackCritChanceTitle.AutoSize = True
    Me.lblAttackCritChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAttackCritChanceTitle.Location = New System.Drawing.Point(6, 30)
    Me.lblAttackCritChanceTitle.Name = "lblAttackCritChanceTitle"
    Me.lblAttackCritChanceTitle.Size = New System.Drawing.Size(114, 13)
    Me.lblAttackCritChanceTitle.TabIndex = 43
    Me.lblAttackCritChanceTitle.Text = "Attack Crit Chance"
    '
    'lblAttackHitChanceTitle
    '
    Me.lblAttackHitChanceTitle.AutoSize = True
    Me.lblAttackHitChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAttackHitChanceTitle.Location = New System.Drawing.Point(6, 7)
    Me.lblAttackHitChanceTitle.Name = "lblAttackHitChanceTitle"
    Me.lblAttackHitChanceTitle.Size = New System.Drawing.Size(111, 13)
    Me.lblAttackHitChanceTitle.TabIndex = 42
    Me.lblAttackHitChanceTitle.Text = "Attack Hit Chance"
    '
    'tabFunFacts
    '
    Me.tabFunFacts.Controls.Add(Me.lblGemSP)
    Me.tabFunFacts.Controls.Add(Me.lblMPRegenTurnActual)
    Me.tabFunFacts.Controls.Add(Me.lblGemSPTitle)
    Me.tabFunFacts.Controls.Add(Me.lblGemMP)
    Me.tabFunFacts.Controls.Add(Me.lblMPRegenTurnActualTitle)
    Me.tabFunFacts.Controls.Add(Me.lblRegenII)
    Me.tabFunFacts.Controls.Add(Me.lblGemMPTitle)
    Me.tabFunFacts.Controls.Add(Me.lblGemHP)
    Me.tabFunFacts.Controls.Add(Me.lblInnateUpkeepActual)
    Me.tabFunFacts.Controls.Add(Me.lblRegenIITitle)
    Me.tabFunFacts.Controls.Add(Me.lblInnateUpkeepActualTitle)
    Me.tabFunFacts.Controls.Add(Me.lblGemHPTitle)
    Me.tabFunFacts.Controls.Add(Me.lblInnateUpkeep)
    Me.tabFunFacts.Controls.Add(Me.lblRegenI)
    Me.tabFunFacts.Controls.Add(Me.lblInnateUpkeepTitle)
    Me.tabFunFacts.Controls.Add(Me.lblRegenITitle)
    Me.tabFunFacts.Controls.Add(Me.lblSPRegenTurn)
    Me.tabFunFacts.Controls.Add(Me.lblSPRegenTurnTitle)
    Me.tabFunFacts.Controls.Add(Me.lblMPRegenTurn)
    Me.tabFunFacts.Controls.Add(Me.lblMPRegenTurnTitle)
    Me.tabFunFacts.Controls.Add(Me.lblHPRegenTurn)
    Me.tabFunFacts.Controls.Add(Me.lblHPRegenTurnTitle)
    Me.tabFunFacts.Controls.Add(Me.lblSparkofLife)
    Me.tabFunFacts.Controls.Add(Me.lblSparkofLifeTitle)
    Me.tabFunFacts.Controls.Add(Me.lblAbsorb)
    Me.tabFunFacts.Controls.Add(Me.lblAbsorbTitle)
    Me.tabFunFacts.Controls.Add(Me.lblSPRegenTime)
    Me.tabFunFacts.Controls.Add(Me.lblMPRegenTime)
    Me.tabFunFacts.Controls.Add(Me.lblHPRegenTime)
    Me.tabFunFacts.Controls.Add(Me.lblSPRegenTimeTitle)
    Me.tabFunFacts.Controls.Add(Me.lblMPRegenTimeTitle)
    Me.tabFunFacts.Controls.Add(Me.lblHPRegenTimeTitle)
    Me.tabFunFacts.Location = New System.Drawing.Point(4, 22)
    Me.tabFunFacts.Name = "tabFunFacts"
    Me.tabFunFacts.Size = New System.Drawing.Size(518, 214)
    Me.tabFunFacts.TabIndex = 4
    Me.tabFunFacts.Text = "Additional Info"
    Me.tabFunFacts.UseVisualStyleBackColor = True
    '
    'lblGemSP
    '
    Me.lblGemSP.Location = New System.Drawing.Point(126, 123)
    Me.lblGemSP.Name = "lblGemSP"
    Me.lblGemSP.Size = New System.Drawing.Size(83, 13)
    Me.lblGemSP.TabIndex = 138
    Me.lblGemSP.Text = "NA"
    Me.lblGemSP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMPRegenTurnActual
    '
    Me.lblMPRegenTurnActual.Location = New System.Drawing.Point(395, 100)
    Me.lblMPRegenTurnActual.Name = "lblMPRegenTurnActual"
    Me.lblMPRegenTurnActual.Size = New System.Drawing.Size(83, 13)
    Me.lblMPRegenTurnActual.TabIndex = 91
    Me.lblMPRegenTurnActual.Text = "NA"
    Me.lblMPRegenTurnActual.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblGemSPTitle
    '
    Me.lblGemSPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGemSPTitle.Location = New System.Drawing.Point(4, 123)
    Me.lblGemSPTitle.Name = "lblGemSPTitle"
    Me.lblGemSPTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGemSPTitle.TabIndex = 137
    Me.lblGemSPTitle.Text = "Spirit Gem"
    '
    'lblGemMP
    '
    Me.lblGemMP.Location = New System.Drawing.Point(126, 100)
    Me.lblGemMP.Name = "lblGemMP"
    Me.lblGemMP.Size = New System.Drawing.Size(83, 13)
    Me.lblGemMP.TabIndex = 138
    Me.lblGemMP.Text = "NA"
    Me.lblGemMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMPRegenTurnActualTitle
    '
    Me.lblMPRegenTurnActualTitle.AutoSize = True
    Me.lblMPRegenTurnActualTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMPRegenTurnActualTitle.Location = New System.Drawing.Point(260, 100)
    Me.lblMPRegenTurnActualTitle.Name = "lblMPRegenTurnActualTitle"
    Me.lblMPRegenTurnActualTitle.Size = New System.Drawing.Size(94, 13)
    Me.lblMPRegenTurnActualTitle.TabIndex = 90
    Me.lblMPRegenTurnActualTitle.Text = "with I.A. Active"
    '
    'lblRegenII
    '
    Me.lblRegenII.Location = New System.Drawing.Point(395, 168)
    Me.lblRegenII.Name = "lblRegenII"
    Me.lblRegenII.Size = New System.Drawing.Size(83, 13)
    Me.lblRegenII.TabIndex = 85
    Me.lblRegenII.Text = "NA"
    Me.lblRegenII.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblGemMPTitle
    '
    Me.lblGemMPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGemMPTitle.Location = New System.Drawing.Point(4, 100)
    Me.lblGemMPTitle.Name = "lblGemMPTitle"
    Me.lblGemMPTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGemMPTitle.TabIndex = 137
    Me.lblGemMPTitle.Text = "Mana Gem"
    '
    'lblGemHP
    '
    Me.lblGemHP.Location = New System.Drawing.Point(126, 77)
    Me.lblGemHP.Name = "lblGemHP"
    Me.lblGemHP.Size = New System.Drawing.Size(83, 13)
    Me.lblGemHP.TabIndex = 112
    Me.lblGemHP.Text = "NA"
    Me.lblGemHP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblInnateUpkeepActual
    '
    Me.lblInnateUpkeepActual.Location = New System.Drawing.Point(395, 32)
    Me.lblInnateUpkeepActual.Name = "lblInnateUpkeepActual"
    Me.lblInnateUpkeepActual.Size = New System.Drawing.Size(83, 13)
    Me.lblInnateUpkeepActual.TabIndex = 89
    Me.lblInnateUpkeepActual.Text = "NA"
    Me.lblInnateUpkeepActual.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblGemHPTitle
    '
    Me.lblGemHPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGemHPTitle.Location = New System.Drawing.Point(4, 77)
    Me.lblGemHPTitle.Name = "lblGemHPTitle"
    Me.lblGemHPTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGemHPTitle.TabIndex = 111
    Me.lblGemHPTitle.Text = "Health Gem"
    '
    'lblInnateUpkeep
    '
    Me.lblInnateUpkeep.Location = New System.Drawing.Point(395, 10)
    Me.lblInnateUpkeep.Name = "lblInnateUpkeep"
    Me.lblInnateUpkeep.Size = New System.Drawing.Size(83, 13)
    Me.lblInnateUpkeep.TabIndex = 87
    Me.lblInnateUpkeep.Text = "NA"
    Me.lblInnateUpkeep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblRegenI
    '
    Me.lblRegenI.Location = New System.Drawing.Point(395, 146)
    Me.lblRegenI.Name = "lblRegenI"
    Me.lblRegenI.Size = New System.Drawing.Size(83, 13)
    Me.lblRegenI.TabIndex = 83
    Me.lblRegenI.Text = "NA"
    Me.lblRegenI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblInnateUpkeepTitle
    '
    Me.lblInnateUpkeepTitle.AutoSize = True
    Me.lblInnateUpkeepTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblInnateUpkeepTitle.Location = New System.Drawing.Point(249, 10)
    Me.lblInnateUpkeepTitle.Name = "lblInnateUpkeepTitle"
    Me.lblInnateUpkeepTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblInnateUpkeepTitle.TabIndex = 86
    Me.lblInnateUpkeepTitle.Text = "Innate A. Upkeep"
    '
    'lblSPRegenTurn
    '
    Me.lblSPRegenTurn.Location = New System.Drawing.Point(395, 123)
    Me.lblSPRegenTurn.Name = "lblSPRegenTurn"
    Me.lblSPRegenTurn.Size = New System.Drawing.Size(83, 13)
    Me.lblSPRegenTurn.TabIndex = 81
    Me.lblSPRegenTurn.Text = "NA"
    Me.lblSPRegenTurn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSPRegenTurnTitle
    '
    Me.lblSPRegenTurnTitle.AutoSize = True
    Me.lblSPRegenTurnTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSPRegenTurnTitle.Location = New System.Drawing.Point(249, 123)
    Me.lblSPRegenTurnTitle.Name = "lblSPRegenTurnTitle"
    Me.lblSPRegenTurnTitle.Size = New System.Drawing.Size(116, 13)
    Me.lblSPRegenTurnTitle.TabIndex = 80
    Me.lblSPRegenTurnTitle.Text = "SP Regen per Turn"
    '
    'lblMPRegenTurn
    '
    Me.lblMPRegenTurn.Location = New System.Drawing.Point(395, 77)
    Me.lblMPRegenTurn.Name = "lblMPRegenTurn"
    Me.lblMPRegenTurn.Size = New System.Drawing.Size(83, 13)
    Me.lblMPRegenTurn.TabIndex = 79
    Me.lblMPRegenTurn.Text = "NA"
    Me.lblMPRegenTurn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMPRegenTurnTitle
    '
    Me.lblMPRegenTurnTitle.AutoSize = True
    Me.lblMPRegenTurnTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMPRegenTurnTitle.Location = New System.Drawing.Point(248, 77)
    Me.lblMPRegenTurnTitle.Name = "lblMPRegenTurnTitle"
    Me.lblMPRegenTurnTitle.Size = New System.Drawing.Size(118, 13)
    Me.lblMPRegenTurnTitle.TabIndex = 78
    Me.lblMPRegenTurnTitle.Text = "MP Regen per Turn"
    '
    'lblHPRegenTurn
    '
    Me.lblHPRegenTurn.Location = New System.Drawing.Point(395, 54)
    Me.lblHPRegenTurn.Name = "lblHPRegenTurn"
    Me.lblHPRegenTurn.Size = New System.Drawing.Size(83, 13)
    Me.lblHPRegenTurn.TabIndex = 77
    Me.lblHPRegenTurn.Text = "NA"
    Me.lblHPRegenTurn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHPRegenTurnTitle
    '
    Me.lblHPRegenTurnTitle.AutoSize = True
    Me.lblHPRegenTurnTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHPRegenTurnTitle.Location = New System.Drawing.Point(249, 54)
    Me.lblHPRegenTurnTitle.Name = "lblHPRegenTurnTitle"
    Me.lblHPRegenTurnTitle.Size = New System.Drawing.Size(117, 13)
    Me.lblHPRegenTurnTitle.TabIndex = 76
    Me.lblHPRegenTurnTitle.Text = "HP Regen per Turn"
    '
    'lblSparkofLife
    '
    Me.lblSparkofLife.Location = New System.Drawing.Point(102, 167)
    Me.lblSparkofLife.Name = "lblSparkofLife"
    Me.lblSparkofLife.Size = New System.Drawing.Size(107, 13)
    Me.lblSparkofLife.TabIndex = 75
    Me.lblSparkofLife.Text = "NA"
    Me.lblSparkofLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSparkofLifeTitle
    '
    Me.lblSparkofLifeTitle.AutoSize = True
    Me.lblSparkofLifeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSparkofLifeTitle.Location = New System.Drawing.Point(4, 167)
    Me.lblSparkofLifeTitle.Name = "lblSparkofLifeTitle"
    Me.lblSparkofLifeTitle.Size = New System.Drawing.Size(80, 13)
    Me.lblSparkofLifeTitle.TabIndex = 73
    Me.lblSparkofLifeTitle.Text = "Spark of Life"
    '
    'lblAbsorb
    '
    Me.lblAbsorb.Location = New System.Drawing.Point(110, 145)
    Me.lblAbsorb.Name = "lblAbsorb"
    Me.lblAbsorb.Size = New System.Drawing.Size(99, 13)
    Me.lblAbsorb.TabIndex = 72
    Me.lblAbsorb.Text = "NA"
    Me.lblAbsorb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAbsorbTitle
    '
    Me.lblAbsorbTitle.AutoSize = True
    Me.lblAbsorbTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAbsorbTitle.Location = New System.Drawing.Point(4, 145)
    Me.lblAbsorbTitle.Name = "lblAbsorbTitle"
    Me.lblAbsorbTitle.Size = New System.Drawing.Size(46, 13)
    Me.lblAbsorbTitle.TabIndex = 70
    Me.lblAbsorbTitle.Text = "Absorb"
    '
    'lblSPRegenTime
    '
    Me.lblSPRegenTime.Location = New System.Drawing.Point(126, 54)
    Me.lblSPRegenTime.Name = "lblSPRegenTime"
    Me.lblSPRegenTime.Size = New System.Drawing.Size(83, 13)
    Me.lblSPRegenTime.TabIndex = 63
    Me.lblSPRegenTime.Text = "NA"
    Me.lblSPRegenTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblMPRegenTime
    '
    Me.lblMPRegenTime.Location = New System.Drawing.Point(126, 32)
    Me.lblMPRegenTime.Name = "lblMPRegenTime"
    Me.lblMPRegenTime.Size = New System.Drawing.Size(83, 13)
    Me.lblMPRegenTime.TabIndex = 62
    Me.lblMPRegenTime.Text = "NA"
    Me.lblMPRegenTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHPRegenTime
    '
    Me.lblHPRegenTime.Location = New System.Drawing.Point(126, 10)
    Me.lblHPRegenTime.Name = "lblHPRegenTime"
    Me.lblHPRegenTime.Size = New System.Drawing.Size(83, 13)
    Me.lblHPRegenTime.TabIndex = 61
    Me.lblHPRegenTime.Text = "NA"
    Me.lblHPRegenTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSPRegenTimeTitle
    '
    Me.lblSPRegenTimeTitle.AutoSize = True
    Me.lblSPRegenTimeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSPRegenTimeTitle.Location = New System.Drawing.Point(4, 54)
    Me.lblSPRegenTimeTitle.Name = "lblSPRegenTimeTitle"
    Me.lblSPRegenTimeTitle.Size = New System.Drawing.Size(95, 13)
    Me.lblSPRegenTimeTitle.TabIndex = 2
    Me.lblSPRegenTimeTitle.Text = "SP Regen Time"
    '
    'lblMPRegenTimeTitle
    '
    Me.lblMPRegenTimeTitle.AutoSize = True
    Me.lblMPRegenTimeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMPRegenTimeTitle.Location = New System.Drawing.Point(4, 32)
    Me.lblMPRegenTimeTitle.Name = "lblMPRegenTimeTitle"
    Me.lblMPRegenTimeTitle.Size = New System.Drawing.Size(97, 13)
    Me.lblMPRegenTimeTitle.TabIndex = 1
    Me.lblMPRegenTimeTitle.Text = "MP Regen Time"
    '
    'lblHPRegenTimeTitle
    '
    Me.lblHPRegenTimeTitle.AutoSize = True
    Me.lblHPRegenTimeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHPRegenTimeTitle.Location = New System.Drawing.Point(4, 10)
    Me.lblHPRegenTimeTitle.Name = "lblHPRegenTimeTitle"
    Me.lblHPRegenTimeTitle.Size = New System.Drawing.Size(96, 13)
    Me.lblHPRegenTimeTitle.TabIndex = 0
    Me.lblHPRegenTimeTitle.Text = "HP Regen Time"
    '
    'tabFunFacts2
    '
    Me.tabFunFacts2.Controls.Add(Me.lblCoalescedManaChance)
    Me.tabFunFacts2.Controls.Add(Me.lblOffhandStrikeChance)
    Me.tabFunFacts2.Controls.Add(Me.lblDominoStrikeChance)
    Me.tabFunFacts2.Controls.Add(Me.lblCounterAttackChance)
    Me.tabFunFacts2.Controls.Add(Me.lblCoalescedManaChanceTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblOffhandStrikeChanceTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblDominoStrikeChanceTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblCounterAttackChanceTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblOverwhelmingStrikesChance)
    Me.tabFunFacts2.Controls.Add(Me.lblOverwhelmingStrikesChanceTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblCurativeProficiencyAdjusted)
    Me.tabFunFacts2.Controls.Add(Me.lblAvoidancePhysicalWithShadow)
    Me.tabFunFacts2.Controls.Add(Me.lblSupportiveProficiencyAdjusted)
    Me.tabFunFacts2.Controls.Add(Me.lblDeprecatingProficiencyAdjusted)
    Me.tabFunFacts2.Controls.Add(Me.lblCurativeProficiencyAdjustedTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblSupportiveProficiencyAdjustedTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblAvoidancePhysicalTitleWithShadow)
    Me.tabFunFacts2.Controls.Add(Me.lblDeprecatingProficiencyAdjustedTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblForbiddenProficiencyAdjusted)
    Me.tabFunFacts2.Controls.Add(Me.lblDivineProficiencyAdjusted)
    Me.tabFunFacts2.Controls.Add(Me.lblElementalProficiencyAdjusted)
    Me.tabFunFacts2.Controls.Add(Me.lblForbiddenProficiencyAdjustedTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblDivineProficiencyAdjustedTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblAvoidanceMagical)
    Me.tabFunFacts2.Controls.Add(Me.lblElementalProficiencyAdjustedTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblAvoidancePhysicalTitle)
    Me.tabFunFacts2.Controls.Add(Me.lblAvoidancePhysical)
    Me.tabFunFacts2.Controls.Add(Me.lblAvoidanceMagicalTitle)
    Me.tabFunFacts2.Location = New System.Drawing.Point(4, 22)
    Me.tabFunFacts2.Name = "tabFunFacts2"
    Me.tabFunFacts2.Size = New System.Drawing.Size(518, 214)
    Me.tabFunFacts2.TabIndex = 5
    Me.tabFunFacts2.Text = "Additional Info II"
    Me.tabFunFacts2.UseVisualStyleBackColor = True
    '
    'lblCoalescedManaChance
    '
    Me.lblCoalescedManaChance.Location = New System.Drawing.Point(395, 100)
    Me.lblCoalescedManaChance.Name = "lblCoalescedManaChance"
    Me.lblCoalescedManaChance.Size = New System.Drawing.Size(83, 13)
    Me.lblCoalescedManaChance.TabIndex = 101
    Me.lblCoalescedManaChance.Text = "NA"
    Me.lblCoalescedManaChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblOffhandStrikeChance
    '
    Me.lblOffhandStrikeChance.Location = New System.Drawing.Point(395, 77)
    Me.lblOffhandStrikeChance.Name = "lblOffhandStrikeChance"
    Me.lblOffhandStrikeChance.Size = New System.Drawing.Size(83, 13)
    Me.lblOffhandStrikeChance.TabIndex = 100
    Me.lblOffhandStrikeChance.Text = "NA"
    Me.lblOffhandStrikeChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDominoStrikeChance
    '
    Me.lblDominoStrikeChance.Location = New System.Drawing.Point(395, 54)
    Me.lblDominoStrikeChance.Name = "lblDominoStrikeChance"
    Me.lblDominoStrikeChance.Size = New System.Drawing.Size(83, 13)
    Me.lblDominoStrikeChance.TabIndex = 99
    Me.lblDominoStrikeChance.Text = "NA"
    Me.lblDominoStrikeChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblCounterAttackChance
    '
    Me.lblCounterAttackChance.Location = New System.Drawing.Point(395, 32)
    Me.lblCounterAttackChance.Name = "lblCounterAttackChance"
    Me.lblCounterAttackChance.Size = New System.Drawing.Size(83, 13)
    Me.lblCounterAttackChance.TabIndex = 98
    Me.lblCounterAttackChance.Text = "NA"
    Me.lblCounterAttackChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblCoalescedManaChanceTitle
    '
    Me.lblCoalescedManaChanceTitle.AutoSize = True
    Me.lblCoalescedManaChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCoalescedManaChanceTitle.Location = New System.Drawing.Point(249, 100)
    Me.lblCoalescedManaChanceTitle.Name = "lblCoalescedManaChanceTitle"
    Me.lblCoalescedManaChanceTitle.Size = New System.Drawing.Size(148, 13)
    Me.lblCoalescedManaChanceTitle.TabIndex = 97
    Me.lblCoalescedManaChanceTitle.Text = "Coalesced Mana Chance"
    '
    'lblOffhandStrikeChanceTitle
    '
    Me.lblOffhandStrikeChanceTitle.AutoSize = True
    Me.lblOffhandStrikeChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblOffhandStrikeChanceTitle.Location = New System.Drawing.Point(249, 77)
    Me.lblOffhandStrikeChanceTitle.Name = "lblOffhandStrikeChanceTitle"
    Me.lblOffhandStrikeChanceTitle.Size = New System.Drawing.Size(136, 13)
    Me.lblOffhandStrikeChanceTitle.TabIndex = 96
    Me.lblOffhandStrikeChanceTitle.Text = "Offhand Strike Chance"
    '
    'lblDominoStrikeChanceTitle
    '
    Me.lblDominoStrikeChanceTitle.AutoSize = True
    Me.lblDominoStrikeChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDominoStrikeChanceTitle.Location = New System.Drawing.Point(249, 54)
    Me.lblDominoStrikeChanceTitle.Name = "lblDominoStrikeChanceTitle"
    Me.lblDominoStrikeChanceTitle.Size = New System.Drawing.Size(133, 13)
    Me.lblDominoStrikeChanceTitle.TabIndex = 95
    Me.lblDominoStrikeChanceTitle.Text = "Domino Strike Chance"
    '
    'lblCounterAttackChanceTitle
    '
    Me.lblCounterAttackChanceTitle.AutoSize = True
    Me.lblCounterAttackChanceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCounterAttackChanceTitle.Location = New System.Drawing.Point(249, 32)
    Me.lblCounterAttackChanceTitle.Name = "lblCounterAttackChanceTitle"
    Me.lblCounterAttackChanceTitle.Size = New System.Drawing.Size(139, 13)
    Me.lblCounterAttackChanceTitle.TabIndex = 94
    Me.lblCounterAttackChanceTitle.Text = "Counter Attack Chance"
    '
    'lblOverwhelmingStrikesChance
    '
    Me.lblOverwhelmingStrikesChance.Location = New System.Drawing.Point(395, 10)
    Me.lblOverwhelmingStrikesChance.Name = "lblOverwhelmingStrikesChance"
    Me.lblOverwhelmingStrikesChance.Size = New System.Drawing.Size(83, 13)
    Me.lblOverwhelmingStrikesChance.TabIndex = 93
    Me.lblOverwhelmingStrikesChance.Text = "NA"
    Me.lblOverwhelmingStrikesChance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblCurativeProficiencyAdjusted
    '
    Me.lblCurativeProficiencyAdjusted.Location = New System.Drawing.Point(126, 123)
    Me.lblCurativeProficiencyAdjusted.Name = "lblCurativeProficiencyAdjusted"
    Me.lblCurativeProficiencyAdjusted.Size = New System.Drawing.Size(83, 13)
    Me.lblCurativeProficiencyAdjusted.TabIndex = 81
    Me.lblCurativeProficiencyAdjusted.Text = "NA"
    Me.lblCurativeProficiencyAdjusted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAvoidancePhysicalWithShadow
    '
    Me.lblAvoidancePhysicalWithShadow.Location = New System.Drawing.Point(132, 168)
    Me.lblAvoidancePhysicalWithShadow.Name = "lblAvoidancePhysicalWithShadow"
    Me.lblAvoidancePhysicalWithShadow.Size = New System.Drawing.Size(77, 13)
    Me.lblAvoidancePhysicalWithShadow.TabIndex = 91
    Me.lblAvoidancePhysicalWithShadow.Text = "NA"
    Me.lblAvoidancePhysicalWithShadow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSupportiveProficiencyAdjusted
    '
    Me.lblSupportiveProficiencyAdjusted.Location = New System.Drawing.Point(126, 100)
    Me.lblSupportiveProficiencyAdjusted.Name = "lblSupportiveProficiencyAdjusted"
    Me.lblSupportiveProficiencyAdjusted.Size = New System.Drawing.Size(83, 13)
    Me.lblSupportiveProficiencyAdjusted.TabIndex = 80
    Me.lblSupportiveProficiencyAdjusted.Text = "NA"
    Me.lblSupportiveProficiencyAdjusted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDeprecatingProficiencyAdjusted
    '
    Me.lblDeprecatingProficiencyAdjusted.Location = New System.Drawing.Point(126, 77)
    Me.lblDeprecatingProficiencyAdjusted.Name = "lblDeprecatingProficiencyAdjusted"
    Me.lblDeprecatingProficiencyAdjusted.Size = New System.Drawing.Size(83, 13)
    Me.lblDeprecatingProficiencyAdjusted.TabIndex = 79
    Me.lblDeprecatingProficiencyAdjusted.Text = "NA"
    Me.lblDeprecatingProficiencyAdjusted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblCurativeProficiencyAdjustedTitle
    '
    Me.lblCurativeProficiencyAdjustedTitle.AutoSize = True
    Me.lblCurativeProficiencyAdjustedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCurativeProficiencyAdjustedTitle.Location = New System.Drawing.Point(3, 123)
    Me.lblCurativeProficiencyAdjustedTitle.Name = "lblCurativeProficiencyAdjustedTitle"
    Me.lblCurativeProficiencyAdjustedTitle.Size = New System.Drawing.Size(81, 13)
    Me.lblCurativeProficiencyAdjustedTitle.TabIndex = 78
    Me.lblCurativeProficiencyAdjustedTitle.Text = "Curative Prof"
    '
    'lblSupportiveProficiencyAdjustedTitle
    '
    Me.lblSupportiveProficiencyAdjustedTitle.AutoSize = True
    Me.lblSupportiveProficiencyAdjustedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSupportiveProficiencyAdjustedTitle.Location = New System.Drawing.Point(3, 100)
    Me.lblSupportiveProficiencyAdjustedTitle.Name = "lblSupportiveProficiencyAdjustedTitle"
    Me.lblSupportiveProficiencyAdjustedTitle.Size = New System.Drawing.Size(95, 13)
    Me.lblSupportiveProficiencyAdjustedTitle.TabIndex = 77
    Me.lblSupportiveProficiencyAdjustedTitle.Text = "Supportive Prof"
    '
    'lblAvoidancePhysicalTitleWithShadow
    '
    Me.lblAvoidancePhysicalTitleWithShadow.AutoSize = True
    Me.lblAvoidancePhysicalTitleWithShadow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAvoidancePhysicalTitleWithShadow.Location = New System.Drawing.Point(17, 168)
    Me.lblAvoidancePhysicalTitleWithShadow.Name = "lblAvoidancePhysicalTitleWithShadow"
    Me.lblAvoidancePhysicalTitleWithShadow.Size = New System.Drawing.Size(107, 13)
    Me.lblAvoidancePhysicalTitleWithShadow.TabIndex = 90
    Me.lblAvoidancePhysicalTitleWithShadow.Text = "With Shadow Veil"
    '
    'lblDeprecatingProficiencyAdjustedTitle
    '
    Me.lblDeprecatingProficiencyAdjustedTitle.AutoSize = True
    Me.lblDeprecatingProficiencyAdjustedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDeprecatingProficiencyAdjustedTitle.Location = New System.Drawing.Point(3, 77)
    Me.lblDeprecatingProficiencyAdjustedTitle.Name = "lblDeprecatingProficiencyAdjustedTitle"
    Me.lblDeprecatingProficiencyAdjustedTitle.Size = New System.Drawing.Size(103, 13)
    Me.lblDeprecatingProficiencyAdjustedTitle.TabIndex = 76
    Me.lblDeprecatingProficiencyAdjustedTitle.Text = "Deprecating Prof"
    '
    'lblForbiddenProficiencyAdjusted
    '
    Me.lblForbiddenProficiencyAdjusted.Location = New System.Drawing.Point(126, 54)
    Me.lblForbiddenProficiencyAdjusted.Name = "lblForbiddenProficiencyAdjusted"
    Me.lblForbiddenProficiencyAdjusted.Size = New System.Drawing.Size(83, 13)
    Me.lblForbiddenProficiencyAdjusted.TabIndex = 75
    Me.lblForbiddenProficiencyAdjusted.Text = "NA"
    Me.lblForbiddenProficiencyAdjusted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDivineProficiencyAdjusted
    '
    Me.lblDivineProficiencyAdjusted.Location = New System.Drawing.Point(126, 32)
    Me.lblDivineProficiencyAdjusted.Name = "lblDivineProficiencyAdjusted"
    Me.lblDivineProficiencyAdjusted.Size = New System.Drawing.Size(83, 13)
    Me.lblDivineProficiencyAdjusted.TabIndex = 74
    Me.lblDivineProficiencyAdjusted.Text = "NA"
    Me.lblDivineProficiencyAdjusted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElementalProficiencyAdjusted
    '
    Me.lblElementalProficiencyAdjusted.Location = New System.Drawing.Point(126, 10)
    Me.lblElementalProficiencyAdjusted.Name = "lblElementalProficiencyAdjusted"
    Me.lblElementalProficiencyAdjusted.Size = New System.Drawing.Size(83, 13)
    Me.lblElementalProficiencyAdjusted.TabIndex = 73
    Me.lblElementalProficiencyAdjusted.Text = "NA"
    Me.lblElementalProficiencyAdjusted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblForbiddenProficiencyAdjustedTitle
    '
    Me.lblForbiddenProficiencyAdjustedTitle.AutoSize = True
    Me.lblForbiddenProficiencyAdjustedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblForbiddenProficiencyAdjustedTitle.Location = New System.Drawing.Point(3, 54)
    Me.lblForbiddenProficiencyAdjustedTitle.Name = "lblForbiddenProficiencyAdjustedTitle"
    Me.lblForbiddenProficiencyAdjustedTitle.Size = New System.Drawing.Size(90, 13)
    Me.lblForbiddenProficiencyAdjustedTitle.TabIndex = 72
    Me.lblForbiddenProficiencyAdjustedTitle.Text = "Forbidden Prof"
    '
    'lblDivineProficiencyAdjustedTitle
    '
    Me.lblDivineProficiencyAdjustedTitle.AutoSize = True
    Me.lblDivineProficiencyAdjustedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblDivineProficiencyAdjustedTitle.Location = New System.Drawing.Point(3, 32)
    Me.lblDivineProficiencyAdjustedTitle.Name = "lblDivineProficiencyAdjustedTitle"
    Me.lblDivineProficiencyAdjustedTitle.Size = New System.Drawing.Size(70, 13)
    Me.lblDivineProficiencyAdjustedTitle.TabIndex = 71
    Me.lblDivineProficiencyAdjustedTitle.Text = "Divine Prof"
    '
    'lblAvoidanceMagical
    '
    Me.lblAvoidanceMagical.Location = New System.Drawing.Point(135, 191)
    Me.lblAvoidanceMagical.Name = "lblAvoidanceMagical"
    Me.lblAvoidanceMagical.Size = New System.Drawing.Size(74, 13)
    Me.lblAvoidanceMagical.TabIndex = 85
    Me.lblAvoidanceMagical.Text = "NA"
    Me.lblAvoidanceMagical.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElementalProficiencyAdjustedTitle
    '
    Me.lblElementalProficiencyAdjustedTitle.AutoSize = True
    Me.lblElementalProficiencyAdjustedTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblElementalProficiencyAdjustedTitle.Location = New System.Drawing.Point(3, 10)
    Me.lblElementalProficiencyAdjustedTitle.Name = "lblElementalProficiencyAdjustedTitle"
    Me.lblElementalProficiencyAdjustedTitle.Size = New System.Drawing.Size(89, 13)
    Me.lblElementalProficiencyAdjustedTitle.TabIndex = 70
    Me.lblElementalProficiencyAdjustedTitle.Text = "Elemental Prof"
    '
    'lblAvoidancePhysicalTitle
    '
    Me.lblAvoidancePhysicalTitle.AutoSize = True
    Me.lblAvoidancePhysicalTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAvoidancePhysicalTitle.Location = New System.Drawing.Point(3, 145)
    Me.lblAvoidancePhysicalTitle.Name = "lblAvoidancePhysicalTitle"
    Me.lblAvoidancePhysicalTitle.Size = New System.Drawing.Size(118, 13)
    Me.lblAvoidancePhysicalTitle.TabIndex = 82
    Me.lblAvoidancePhysicalTitle.Text = "Physical Avoidance"
    '
    'lblAvoidancePhysical
    '
    Me.lblAvoidancePhysical.Location = New System.Drawing.Point(129, 145)
    Me.lblAvoidancePhysical.Name = "lblAvoidancePhysical"
    Me.lblAvoidancePhysical.Size = New System.Drawing.Size(80, 13)
    Me.lblAvoidancePhysical.TabIndex = 84
    Me.lblAvoidancePhysical.Text = "NA"
    Me.lblAvoidancePhysical.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAvoidanceMagicalTitle
    '
    Me.lblAvoidanceMagicalTitle.AutoSize = True
    Me.lblAvoidanceMagicalTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAvoidanceMagicalTitle.Location = New System.Drawing.Point(3, 191)
    Me.lblAvoidanceMagicalTitle.Name = "lblAvoidanceMagicalTitle"
    Me.lblAvoidanceMagicalTitle.Size = New System.Drawing.Size(115, 13)
    Me.lblAvoidanceMagicalTitle.TabIndex = 83
    Me.lblAvoidanceMagicalTitle.Text = "Magical Avoidance"
    '
    'tabHealth
    '
    Me.tabHealth.Controls.Add(Me.lblGodlyHPPotion)
    Me.tabHealth.Controls.Add(Me.lblElixirHP)
    Me.tabHealth.Controls.Add(Me.lblSuperiorHPPotion)
    Me.tabHealth.Controls.Add(Me.lblGreaterHPPotion)
    Me.tabHealth.Controls.Add(Me.lblAverageHPPotion)
    Me.tabHealth.Controls.Add(Me.lblElixirHPTitle)
    Me.tabHealth.Controls.Add(Me.lblGodlyHPPotionTitle)
    Me.tabHealth.Controls.Add(Me.lblSuperiorHPPotionTitle)
    Me.tabHealth.Controls.Add(Me.lblGreaterHPPotionTitle)
    Me.tabHealth.Controls.Add(Me.lblAverageHPPotionTitle)
    Me.tabHealth.Controls.Add(Me.lblLesserHPPotion)
    Me.tabHealth.Controls.Add(Me.lblLesserHPPotionTitle)
    Me.tabHealth.Controls.Add(Me.lblBaseHP)
    Me.tabHealth.Controls.Add(Me.lblBaseHPTitle)
    Me.tabHealth.Location = New System.Drawing.Point(4, 22)
    Me.tabHealth.Name = "tabHealth"
    Me.tabHealth.Padding = New System.Windows.Forms.Padding(3)
    Me.tabHealth.Size = New System.Drawing.Size(518, 214)
    Me.tabHealth.TabIndex = 1
    Me.tabHealth.Text = "Health Items"
    Me.tabHealth.ToolTipText = "Shows the known Health Items and how much they restore HP per turn based on your " & _
        "derived attributes"
    Me.tabHealth.UseVisualStyleBackColor = True
    '
    'lblGodlyHPPotion
    '
    Me.lblGodlyHPPotion.Location = New System.Drawing.Point(116, 136)
    Me.lblGodlyHPPotion.Name = "lblGodlyHPPotion"
    Me.lblGodlyHPPotion.Size = New System.Drawing.Size(144, 13)
    Me.lblGodlyHPPotion.TabIndex = 110
    Me.lblGodlyHPPotion.Text = "0"
    Me.lblGodlyHPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElixirHP
    '
    Me.lblElixirHP.Location = New System.Drawing.Point(116, 161)
    Me.lblElixirHP.Name = "lblElixirHP"
    Me.lblElixirHP.Size = New System.Drawing.Size(144, 13)
    Me.lblElixirHP.TabIndex = 109
    Me.lblElixirHP.Text = "0"
    Me.lblElixirHP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSuperiorHPPotion
    '
    Me.lblSuperiorHPPotion.Location = New System.Drawing.Point(116, 111)
    Me.lblSuperiorHPPotion.Name = "lblSuperiorHPPotion"
    Me.lblSuperiorHPPotion.Size = New System.Drawing.Size(144, 13)
    Me.lblSuperiorHPPotion.TabIndex = 108
    Me.lblSuperiorHPPotion.Text = "0"
    Me.lblSuperiorHPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblGreaterHPPotion
    '
    Me.lblGreaterHPPotion.Location = New System.Drawing.Point(116, 86)
    Me.lblGreaterHPPotion.Name = "lblGreaterHPPotion"
    Me.lblGreaterHPPotion.Size = New System.Drawing.Size(144, 13)
    Me.lblGreaterHPPotion.TabIndex = 107
    Me.lblGreaterHPPotion.Text = "0"
    Me.lblGreaterHPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAverageHPPotion
    '
    Me.lblAverageHPPotion.Location = New System.Drawing.Point(116, 61)
    Me.lblAverageHPPotion.Name = "lblAverageHPPotion"
    Me.lblAverageHPPotion.Size = New System.Drawing.Size(144, 13)
    Me.lblAverageHPPotion.TabIndex = 106
    Me.lblAverageHPPotion.Text = "0"
    Me.lblAverageHPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElixirHPTitle
    '
    Me.lblElixirHPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblElixirHPTitle.Location = New System.Drawing.Point(3, 161)
    Me.lblElixirHPTitle.Name = "lblElixirHPTitle"
    Me.lblElixirHPTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblElixirHPTitle.TabIndex = 104
    Me.lblElixirHPTitle.Text = "Elixir"
    '
    'lblGodlyHPPotionTitle
    '
    Me.lblGodlyHPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGodlyHPPotionTitle.Location = New System.Drawing.Point(3, 136)
    Me.lblGodlyHPPotionTitle.Name = "lblGodlyHPPotionTitle"
    Me.lblGodlyHPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGodlyHPPotionTitle.TabIndex = 103
    Me.lblGodlyHPPotionTitle.Text = "Godly Potion"
    '
    'lblSuperiorHPPotionTitle
    '
    Me.lblSuperiorHPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSuperiorHPPotionTitle.Location = New System.Drawing.Point(3, 111)
    Me.lblSuperiorHPPotionTitle.Name = "lblSuperiorHPPotionTitle"
    Me.lblSuperiorHPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblSuperiorHPPotionTitle.TabIndex = 102
    Me.lblSuperiorHPPotionTitle.Text = "Superior Potion"
    '
    'lblGreaterHPPotionTitle
    '
    Me.lblGreaterHPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGreaterHPPotionTitle.Location = New System.Drawing.Point(3, 86)
    Me.lblGreaterHPPotionTitle.Name = "lblGreaterHPPotionTitle"
    Me.lblGreaterHPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGreaterHPPotionTitle.TabIndex = 101
    Me.lblGreaterHPPotionTitle.Text = "Greater Potion"
    '
    'lblAverageHPPotionTitle
    '
    Me.lblAverageHPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAverageHPPotionTitle.Location = New System.Drawing.Point(3, 61)
    Me.lblAverageHPPotionTitle.Name = "lblAverageHPPotionTitle"
    Me.lblAverageHPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblAverageHPPotionTitle.TabIndex = 100
    Me.lblAverageHPPotionTitle.Text = "Average Potion"
    '
    'lblLesserHPPotion
    '
    Me.lblLesserHPPotion.Location = New System.Drawing.Point(116, 36)
    Me.lblLesserHPPotion.Name = "lblLesserHPPotion"
    Me.lblLesserHPPotion.Size = New System.Drawing.Size(144, 13)
    Me.lblLesserHPPotion.TabIndex = 99
    Me.lblLesserHPPotion.Text = "0"
    Me.lblLesserHPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblLesserHPPotionTitle
    '
    Me.lblLesserHPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblLesserHPPotionTitle.Location = New System.Drawing.Point(3, 36)
    Me.lblLesserHPPotionTitle.Name = "lblLesserHPPotionTitle"
    Me.lblLesserHPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblLesserHPPotionTitle.TabIndex = 98
    Me.lblLesserHPPotionTitle.Text = "Lesser Potion"
    '
    'lblBaseHP
    '
    Me.lblBaseHP.Location = New System.Drawing.Point(118, 10)
    Me.lblBaseHP.Name = "lblBaseHP"
    Me.lblBaseHP.Size = New System.Drawing.Size(142, 13)
    Me.lblBaseHP.TabIndex = 83
    Me.lblBaseHP.Text = "0"
    Me.lblBaseHP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblBaseHPTitle
    '
    Me.lblBaseHPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblBaseHPTitle.Location = New System.Drawing.Point(3, 10)
    Me.lblBaseHPTitle.Name = "lblBaseHPTitle"
    Me.lblBaseHPTitle.Size = New System.Drawing.Size(60, 13)
    Me.lblBaseHPTitle.TabIndex = 82
    Me.lblBaseHPTitle.Text = "Base HP"
    '
    'tabMana
    '
    Me.tabMana.Controls.Add(Me.lblGodlyMPPotion)
    Me.tabMana.Controls.Add(Me.lblElixirMP)
    Me.tabMana.Controls.Add(Me.lblSuperiorMPPotion)
    Me.tabMana.Controls.Add(Me.lblGreaterMPPotion)
    Me.tabMana.Controls.Add(Me.lblAverageMPPotion)
    Me.tabMana.Controls.Add(Me.lblElixirMPTitle)
    Me.tabMana.Controls.Add(Me.lblGodlyMPPotionTitle)
    Me.tabMana.Controls.Add(Me.lblSuperiorMPPotionTitle)
    Me.tabMana.Controls.Add(Me.lblGreaterMPPotionTitle)
    Me.tabMana.Controls.Add(Me.lblAverageMPPotionTitle)
    Me.tabMana.Controls.Add(Me.lblLesserMPPotion)
    Me.tabMana.Controls.Add(Me.lblLesserMPPotionTitle)
    Me.tabMana.Controls.Add(Me.lblBaseMP)
    Me.tabMana.Controls.Add(Me.lblBaseMPTitle)
    Me.tabMana.Location = New System.Drawing.Point(4, 22)
    Me.tabMana.Name = "tabMana"
    Me.tabMana.Size = New System.Drawing.Size(518, 214)
    Me.tabMana.TabIndex = 2
    Me.tabMana.Text = "Mana Items"
    Me.tabMana.ToolTipText = "Shows the known Mana Items and how much MP they restore per turn based on your de" & _
        "rived attributes."
    Me.tabMana.UseVisualStyleBackColor = True
    '
    'lblGodlyMPPotion
    '
    Me.lblGodlyMPPotion.Location = New System.Drawing.Point(116, 136)
    Me.lblGodlyMPPotion.Name = "lblGodlyMPPotion"
    Me.lblGodlyMPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblGodlyMPPotion.TabIndex = 136
    Me.lblGodlyMPPotion.Text = "0"
    Me.lblGodlyMPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElixirMP
    '
    Me.lblElixirMP.Location = New System.Drawing.Point(116, 161)
    Me.lblElixirMP.Name = "lblElixirMP"
    Me.lblElixirMP.Size = New System.Drawing.Size(54, 13)
    Me.lblElixirMP.TabIndex = 135
    Me.lblElixirMP.Text = "0"
    Me.lblElixirMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSuperiorMPPotion
    '
    Me.lblSuperiorMPPotion.Location = New System.Drawing.Point(116, 111)
    Me.lblSuperiorMPPotion.Name = "lblSuperiorMPPotion"
    Me.lblSuperiorMPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblSuperiorMPPotion.TabIndex = 134
    Me.lblSuperiorMPPotion.Text = "0"
    Me.lblSuperiorMPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblGreaterMPPotion
    '
    Me.lblGreaterMPPotion.Location = New System.Drawing.Point(116, 86)
    Me.lblGreaterMPPotion.Name = "lblGreaterMPPotion"
    Me.lblGreaterMPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblGreaterMPPotion.TabIndex = 133
    Me.lblGreaterMPPotion.Text = "0"
    Me.lblGreaterMPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAverageMPPotion
    '
    Me.lblAverageMPPotion.Location = New System.Drawing.Point(116, 61)
    Me.lblAverageMPPotion.Name = "lblAverageMPPotion"
    Me.lblAverageMPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblAverageMPPotion.TabIndex = 132
    Me.lblAverageMPPotion.Text = "0"
    Me.lblAverageMPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElixirMPTitle
    '
    Me.lblElixirMPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblElixirMPTitle.Location = New System.Drawing.Point(3, 161)
    Me.lblElixirMPTitle.Name = "lblElixirMPTitle"
    Me.lblElixirMPTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblElixirMPTitle.TabIndex = 131
    Me.lblElixirMPTitle.Text = "Elixir"
    '
    'lblGodlyMPPotionTitle
    '
    Me.lblGodlyMPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGodlyMPPotionTitle.Location = New System.Drawing.Point(3, 136)
    Me.lblGodlyMPPotionTitle.Name = "lblGodlyMPPotionTitle"
    Me.lblGodlyMPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGodlyMPPotionTitle.TabIndex = 130
    Me.lblGodlyMPPotionTitle.Text = "Godly Potion"
    '
    'lblSuperiorMPPotionTitle
    '
    Me.lblSuperiorMPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSuperiorMPPotionTitle.Location = New System.Drawing.Point(3, 111)
    Me.lblSuperiorMPPotionTitle.Name = "lblSuperiorMPPotionTitle"
    Me.lblSuperiorMPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblSuperiorMPPotionTitle.TabIndex = 129
    Me.lblSuperiorMPPotionTitle.Text = "Superior Potion"
    '
    'lblGreaterMPPotionTitle
    '
    Me.lblGreaterMPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGreaterMPPotionTitle.Location = New System.Drawing.Point(3, 86)
    Me.lblGreaterMPPotionTitle.Name = "lblGreaterMPPotionTitle"
    Me.lblGreaterMPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGreaterMPPotionTitle.TabIndex = 128
    Me.lblGreaterMPPotionTitle.Text = "Greater Potion"
    '
    'lblAverageMPPotionTitle
    '
    Me.lblAverageMPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAverageMPPotionTitle.Location = New System.Drawing.Point(3, 61)
    Me.lblAverageMPPotionTitle.Name = "lblAverageMPPotionTitle"
    Me.lblAverageMPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblAverageMPPotionTitle.TabIndex = 127
    Me.lblAverageMPPotionTitle.Text = "Average Potion"
    '
    'lblLesserMPPotion
    '
    Me.lblLesserMPPotion.Location = New System.Drawing.Point(116, 36)
    Me.lblLesserMPPotion.Name = "lblLesserMPPotion"
    Me.lblLesserMPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblLesserMPPotion.TabIndex = 126
    Me.lblLesserMPPotion.Text = "0"
    Me.lblLesserMPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblLesserMPPotionTitle
    '
    Me.lblLesserMPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblLesserMPPotionTitle.Location = New System.Drawing.Point(3, 36)
    Me.lblLesserMPPotionTitle.Name = "lblLesserMPPotionTitle"
    Me.lblLesserMPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblLesserMPPotionTitle.TabIndex = 125
    Me.lblLesserMPPotionTitle.Text = "Lesser Potion"
    '
    'lblBaseMP
    '
    Me.lblBaseMP.Location = New System.Drawing.Point(115, 10)
    Me.lblBaseMP.Name = "lblBaseMP"
    Me.lblBaseMP.Size = New System.Drawing.Size(54, 13)
    Me.lblBaseMP.TabIndex = 84
    Me.lblBaseMP.Text = "0"
    Me.lblBaseMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblBaseMPTitle
    '
    Me.lblBaseMPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblBaseMPTitle.Location = New System.Drawing.Point(3, 10)
    Me.lblBaseMPTitle.Name = "lblBaseMPTitle"
    Me.lblBaseMPTitle.Size = New System.Drawing.Size(60, 13)
    Me.lblBaseMPTitle.TabIndex = 83
    Me.lblBaseMPTitle.Text = "Base MP"
    '
    'tabSpirit
    '
    Me.tabSpirit.Controls.Add(Me.lblGodlySPPotion)
    Me.tabSpirit.Controls.Add(Me.lblElixirSP)
    Me.tabSpirit.Controls.Add(Me.lblSuperiorSPPotion)
    Me.tabSpirit.Controls.Add(Me.lblGreaterSPPotion)
    Me.tabSpirit.Controls.Add(Me.lblAverageSPPotion)
    Me.tabSpirit.Controls.Add(Me.lblElixirSPTitle)
    Me.tabSpirit.Controls.Add(Me.lblGodlySPPotionTitle)
    Me.tabSpirit.Controls.Add(Me.lblSuperiorSPPotionTitle)
    Me.tabSpirit.Controls.Add(Me.lblGreaterSPPotionTitle)
    Me.tabSpirit.Controls.Add(Me.lblAverageSPPotionTitle)
    Me.tabSpirit.Controls.Add(Me.lblLesserSPPotion)
    Me.tabSpirit.Controls.Add(Me.lblLesserSPPotionTitle)
    Me.tabSpirit.Controls.Add(Me.lblBaseSP)
    Me.tabSpirit.Controls.Add(Me.lblBaseSPTitle)
    Me.tabSpirit.Location = New System.Drawing.Point(4, 22)
    Me.tabSpirit.Name = "tabSpirit"
    Me.tabSpirit.Size = New System.Drawing.Size(518, 214)
    Me.tabSpirit.TabIndex = 3
    Me.tabSpirit.Text = "Spirit Items"
    Me.tabSpirit.ToolTipText = "Shows the known Spirit Items and how much SP they restore per turn based on your " & _
        "derived attributes."
    Me.tabSpirit.UseVisualStyleBackColor = True
    '
    'lblGodlySPPotion
    '
    Me.lblGodlySPPotion.Location = New System.Drawing.Point(116, 136)
    Me.lblGodlySPPotion.Name = "lblGodlySPPotion"
    Me.lblGodlySPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblGodlySPPotion.TabIndex = 136
    Me.lblGodlySPPotion.Text = "0"
    Me.lblGodlySPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElixirSP
    '
    Me.lblElixirSP.Location = New System.Drawing.Point(116, 161)
    Me.lblElixirSP.Name = "lblElixirSP"
    Me.lblElixirSP.Size = New System.Drawing.Size(54, 13)
    Me.lblElixirSP.TabIndex = 135
    Me.lblElixirSP.Text = "0"
    Me.lblElixirSP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblSuperiorSPPotion
    '
    Me.lblSuperiorSPPotion.Location = New System.Drawing.Point(116, 111)
    Me.lblSuperiorSPPotion.Name = "lblSuperiorSPPotion"
    Me.lblSuperiorSPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblSuperiorSPPotion.TabIndex = 134
    Me.lblSuperiorSPPotion.Text = "0"
    Me.lblSuperiorSPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblGreaterSPPotion
    '
    Me.lblGreaterSPPotion.Location = New System.Drawing.Point(116, 86)
    Me.lblGreaterSPPotion.Name = "lblGreaterSPPotion"
    Me.lblGreaterSPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblGreaterSPPotion.TabIndex = 133
    Me.lblGreaterSPPotion.Text = "0"
    Me.lblGreaterSPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblAverageSPPotion
    '
    Me.lblAverageSPPotion.Location = New System.Drawing.Point(116, 61)
    Me.lblAverageSPPotion.Name = "lblAverageSPPotion"
    Me.lblAverageSPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblAverageSPPotion.TabIndex = 132
    Me.lblAverageSPPotion.Text = "0"
    Me.lblAverageSPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblElixirSPTitle
    '
    Me.lblElixirSPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblElixirSPTitle.Location = New System.Drawing.Point(3, 161)
    Me.lblElixirSPTitle.Name = "lblElixirSPTitle"
    Me.lblElixirSPTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblElixirSPTitle.TabIndex = 131
    Me.lblElixirSPTitle.Text = "Elixir"
    '
    'lblGodlySPPotionTitle
    '
    Me.lblGodlySPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGodlySPPotionTitle.Location = New System.Drawing.Point(3, 136)
    Me.lblGodlySPPotionTitle.Name = "lblGodlySPPotionTitle"
    Me.lblGodlySPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGodlySPPotionTitle.TabIndex = 130
    Me.lblGodlySPPotionTitle.Text = "Godly Potion"
    '
    'lblSuperiorSPPotionTitle
    '
    Me.lblSuperiorSPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblSuperiorSPPotionTitle.Location = New System.Drawing.Point(3, 111)
    Me.lblSuperiorSPPotionTitle.Name = "lblSuperiorSPPotionTitle"
    Me.lblSuperiorSPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblSuperiorSPPotionTitle.TabIndex = 129
    Me.lblSuperiorSPPotionTitle.Text = "Superior Potion"
    '
    'lblGreaterSPPotionTitle
    '
    Me.lblGreaterSPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblGreaterSPPotionTitle.Location = New System.Drawing.Point(3, 86)
    Me.lblGreaterSPPotionTitle.Name = "lblGreaterSPPotionTitle"
    Me.lblGreaterSPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblGreaterSPPotionTitle.TabIndex = 128
    Me.lblGreaterSPPotionTitle.Text = "Greater Potion"
    '
    'lblAverageSPPotionTitle
    '
    Me.lblAverageSPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblAverageSPPotionTitle.Location = New System.Drawing.Point(3, 61)
    Me.lblAverageSPPotionTitle.Name = "lblAverageSPPotionTitle"
    Me.lblAverageSPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblAverageSPPotionTitle.TabIndex = 127
    Me.lblAverageSPPotionTitle.Text = "Average Potion"
    '
    'lblLesserSPPotion
    '
    Me.lblLesserSPPotion.Location = New System.Drawing.Point(116, 36)
    Me.lblLesserSPPotion.Name = "lblLesserSPPotion"
    Me.lblLesserSPPotion.Size = New System.Drawing.Size(54, 13)
    Me.lblLesserSPPotion.TabIndex = 126
    Me.lblLesserSPPotion.Text = "0"
    Me.lblLesserSPPotion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblLesserSPPotionTitle
    '
    Me.lblLesserSPPotionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblLesserSPPotionTitle.Location = New System.Drawing.Point(3, 36)
    Me.lblLesserSPPotionTitle.Name = "lblLesserSPPotionTitle"
    Me.lblLesserSPPotionTitle.Size = New System.Drawing.Size(107, 13)
    Me.lblLesserSPPotionTitle.TabIndex = 125
    Me.lblLesserSPPotionTitle.Text = "Lesser Potion"
    '
    'lblBaseSP
    '
    Me.lblBaseSP.Location = New System.Drawing.Point(115, 10)
    Me.lblBaseSP.Name = "lblBaseSP"
    Me.lblBaseSP.Size = New System.Drawing.Size(54, 13)
    Me.lblBaseSP.TabIndex = 85
    Me.lblBaseSP.Text = "0"
    Me.lblBaseSP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblBaseSPTitle
    '
    Me.lblBaseSPTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblBaseSPTitle.Location = New System.Drawing.Point(3, 10)
    Me.lblBaseSPTitle.Name = "lblBaseSPTitle"
    Me.lblBaseSPTitle.Size = New System.Drawing.Size(60, 13)
    Me.lblBaseSPTitle.TabIndex = 84
    Me.lblBaseSPTitle.Text = "Base SP"
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.tabPrimaryAttributes)
    Me.TabControl1.Controls.Add(Me.tabAbilities)
    Me.TabControl1.Controls.Add(Me.tabEquipment)
    Me.TabControl1.Controls.Add(Me.tabAvoidance)
    Me.TabControl1.Controls.Add(Me.tabInnateArcana)
    Me.TabControl1.Location = New System.Drawing.Point(12, 12)
    Me.TabControl1.Multiline = True
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(445, 184)
    Me.TabControl1.TabIndex = 0
    '
    'btnProfile
    '
    Me.btnProfile.Location = New System.Drawing.Point(463, 34)
    Me.btnProfile.Name = "btnProfile"
    Me.btnProfile.Size = New System.Drawing.Size(75, 23)
    Me.btnProfile.TabIndex = 2
    Me.btnProfile.Text = "Profile"
    Me.btnProfile.UseVisualStyleBackColor = True
    '
    'btnClear
    '
    Me.btnClear.Location = New System.Drawing.Point(463, 63)
    Me.btnClear.Name = "btnClear"
    Me.btnClear.Size = New System.Drawing.Size(75, 23)
    Me.btnClear.TabIndex = 3
    Me.btnClear.Text = "Clear"
    Me.btnClear.UseVisualStyleBackColor = True
    '
    'btnClose
    '
    Me.btnClose.Location = New System.Drawing.Point(463, 92)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(75, 23)
    Me.btnClose.TabIndex = 4
    Me.btnClose.Text = "Close"
    Me.btnClose.UseVisualStyleBackColor = True
    '
    'frmHVStat
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(550, 454)
    Me.Controls.Add(Me.btnClose)
    Me.Controls.Add(Me.btnClear)
    Me.Controls.Add(Me.btnProfile)
    Me.Controls.Add(Me.TabControl1)
    Me.Controls.Add(Me.tcOutput)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.Name = "frmHVStat"
    Me.Text = "HentaiVerse Statistics Tool"
    CType(Me.picHPTank, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picMPTank, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picSPTank, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picOCBoost, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSparkofLife, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numAbsorb, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picSparkofLife, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picAbsorb, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numShadowVeil, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numHaste, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picShadowVeil, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picHaste, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabPrimaryAttributes.ResumeLayout(False)
    Me.tabPrimaryAttributes.PerformLayout()
    CType(Me.numSnowflakeWIS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSnowflakeINT, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSnowflakeEND, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSnowflakeAGI, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSnowflakeDEX, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSnowflakeSTR, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numWISPlus, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numINTPlus, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numENDPlus, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numAGIPlus, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numDEXPlus, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSTRPlus, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numLevel, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numPower, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numWIS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numINT, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numEND, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numAGI, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numDEX, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSTR, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabAbilities.ResumeLayout(False)
    CType(Me.numSpiritShield, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.picSpiritShield, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numOCTank, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numMPTank, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSPTank, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numHPTank, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabEquipment.ResumeLayout(False)
    Me.grpArmorProficiency.ResumeLayout(False)
    Me.grpArmorProficiency.PerformLayout()
    CType(Me.numShieldProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numHeavyProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numLightProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numClothProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpWeaponProficiency.ResumeLayout(False)
    Me.grpWeaponProficiency.PerformLayout()
    CType(Me.numOnehandedProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numStaffProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numDualwieldingProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numTwohandedProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabInnateArcana.ResumeLayout(False)
    Me.grpProficiency.ResumeLayout(False)
    Me.grpProficiency.PerformLayout()
    CType(Me.numInterference, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numCurativeProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numDeprecatingProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numForbiddenProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numDivineProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numElementalProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numSupportiveProficiency, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpAutocastEnabled.ResumeLayout(False)
    Me.grpAutocastEnabled.PerformLayout()
    CType(Me.numInnateAcaneLvl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabAvoidance.ResumeLayout(False)
    Me.grpEquipAvoidance.ResumeLayout(False)
    Me.grpEquipAvoidance.PerformLayout()
    CType(Me.numResist, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numEvade, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numBlock, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numParry, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpAbilitiesAvoidance.ResumeLayout(False)
    Me.grpAbilitiesAvoidance.PerformLayout()
    CType(Me.numShadowVeilAvoidance, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpMobHitChance.ResumeLayout(False)
    Me.grpMobHitChance.PerformLayout()
    CType(Me.numMobHitChanceMagical, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numMobHitChancePhysical, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tcOutput.ResumeLayout(False)
    Me.tabDerived.ResumeLayout(False)
    Me.tabDerived.PerformLayout()
    Me.tabFunFacts.ResumeLayout(False)
    Me.tabFunFacts.PerformLayout()
    Me.tabFunFacts2.ResumeLayout(False)
    Me.tabFunFacts2.PerformLayout()
    Me.tabHealth.ResumeLayout(False)
    Me.tabMana.ResumeLayout(False)
    Me.tabSpirit.ResumeLayout(False)
    Me.TabControl1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

    Friend WithEvents lblSuperiorSPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblGreaterSPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblAverageSPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblLesserSPPotion As System.Windows.Forms.Label
    Friend WithEvents lblLesserSPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblBaseSP As System.Windows.Forms.Label
    Friend WithEvents lblBaseSPTitle As System.Windows.Forms.Label
    Friend WithEvents tabFunFacts As System.Windows.Forms.TabPage
    Friend WithEvents lblSPRegenTurn As System.Windows.Forms.Label
    Friend WithEvents lblSPRegenTurnTitle As System.Windows.Forms.Label
    Friend WithEvents lblMPRegenTurn As System.Windows.Forms.Label
    Friend WithEvents lblMPRegenTurnTitle As System.Windows.Forms.Label
    Friend WithEvents lblHPRegenTurn As System.Windows.Forms.Label
    Friend WithEvents lblHPRegenTurnTitle As System.Windows.Forms.Label
    Friend WithEvents lblSparkofLife As System.Windows.Forms.Label
    Friend WithEvents lblSparkofLifeTitle As System.Windows.Forms.Label
    Friend WithEvents lblAbsorb As System.Windows.Forms.Label
    Friend WithEvents lblAbsorbTitle As System.Windows.Forms.Label
    Friend WithEvents lblSPRegenTime As System.Windows.Forms.Label
    Friend WithEvents lblMPRegenTime As System.Windows.Forms.Label
    Friend WithEvents lblHPRegenTime As System.Windows.Forms.Label
    Friend WithEvents lblSPRegenTimeTitle As System.Windows.Forms.Label
    Friend WithEvents lblMPRegenTimeTitle As System.Windows.Forms.Label
    Friend WithEvents lblHPRegenTimeTitle As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPrimaryAttributes As System.Windows.Forms.TabPage
    Friend WithEvents tabAbilities As System.Windows.Forms.TabPage
    Friend WithEvents btnProfile As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblPlus2 As System.Windows.Forms.Label
    Friend WithEvents lblPlus1 As System.Windows.Forms.Label
    Friend WithEvents numWISPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents numINTPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents numENDPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAGIPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDEXPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSTRPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPower As System.Windows.Forms.NumericUpDown
    Friend WithEvents numWIS As System.Windows.Forms.NumericUpDown
    Friend WithEvents numINT As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEND As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAGI As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDEX As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSTR As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPower As System.Windows.Forms.Label
    Friend WithEvents lblLvl As System.Windows.Forms.Label
    Friend WithEvents lblWIS As System.Windows.Forms.Label
    Friend WithEvents lblINT As System.Windows.Forms.Label
    Friend WithEvents lblEND As System.Windows.Forms.Label
    Friend WithEvents lblAGI As System.Windows.Forms.Label
    Friend WithEvents lblDEX As System.Windows.Forms.Label
    Friend WithEvents lblSTR As System.Windows.Forms.Label
    Friend WithEvents numOCTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSPTank As System.Windows.Forms.NumericUpDown

    Friend WithEvents numHPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabEquipment As System.Windows.Forms.TabPage
    Friend WithEvents picOCBoost As System.Windows.Forms.PictureBox
    Friend WithEvents picSPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picMPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picHPTank As System.Windows.Forms.PictureBox
    Friend WithEvents numSparkofLife As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAbsorb As System.Windows.Forms.NumericUpDown
    Friend WithEvents picSparkofLife As System.Windows.Forms.PictureBox
    Friend WithEvents picAbsorb As System.Windows.Forms.PictureBox
    Friend WithEvents lblResist As System.Windows.Forms.Label
    Friend WithEvents lblParry As System.Windows.Forms.Label
    Friend WithEvents lblBlock As System.Windows.Forms.Label
    Friend WithEvents lblEvade As System.Windows.Forms.Label
    Friend WithEvents numResist As System.Windows.Forms.NumericUpDown
    Friend WithEvents numParry As System.Windows.Forms.NumericUpDown
    Friend WithEvents numBlock As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEvade As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAvoidanceMagical As System.Windows.Forms.Label
    Friend WithEvents lblAvoidancePhysical As System.Windows.Forms.Label
    Friend WithEvents lblAvoidanceMagicalTitle As System.Windows.Forms.Label
    Friend WithEvents lblAvoidancePhysicalTitle As System.Windows.Forms.Label
    Friend WithEvents lblGemHP As System.Windows.Forms.Label
    Friend WithEvents lblGemHPTitle As System.Windows.Forms.Label
    Friend WithEvents lblGemMP As System.Windows.Forms.Label
    Friend WithEvents lblGemMPTitle As System.Windows.Forms.Label
    Friend WithEvents lblGemSP As System.Windows.Forms.Label
    Friend WithEvents lblGemSPTitle As System.Windows.Forms.Label
    Friend WithEvents numShadowVeilAvoidance As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblShadowVeilAvoidanceTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numSnowflakeAGI As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeDEX As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeSTR As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeWIS As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeINT As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeEND As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabInnateArcana As System.Windows.Forms.TabPage
    Friend WithEvents lblInnateArcaneLvl As System.Windows.Forms.Label
    Friend WithEvents chkInnateShadowVeil As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateHaste As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateSOL As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateProtection As System.Windows.Forms.CheckBox
    Friend WithEvents numInnateAcaneLvl As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSupportiveProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSupportiveProficiency As System.Windows.Forms.Label
    Friend WithEvents lblInnateUpkeep As System.Windows.Forms.Label
    Friend WithEvents lblInnateUpkeepTitle As System.Windows.Forms.Label
    Friend WithEvents numShadowVeil As System.Windows.Forms.NumericUpDown
    Friend WithEvents numHaste As System.Windows.Forms.NumericUpDown
    Friend WithEvents picShadowVeil As System.Windows.Forms.PictureBox
    Friend WithEvents picHaste As System.Windows.Forms.PictureBox

    Friend WithEvents tabAvoidance As System.Windows.Forms.TabPage
    Friend WithEvents lblMobHitChancePhysical As System.Windows.Forms.Label
    Friend WithEvents grpMobHitChance As System.Windows.Forms.GroupBox
    Friend WithEvents lblMobHitChanceMagical As System.Windows.Forms.Label
    Friend WithEvents grpAbilitiesAvoidance As System.Windows.Forms.GroupBox
    Friend WithEvents numMobHitChanceMagical As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMobHitChancePhysical As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpEquipAvoidance As System.Windows.Forms.GroupBox
    Friend WithEvents grpProficiency As System.Windows.Forms.GroupBox
    Friend WithEvents grpAutocastEnabled As System.Windows.Forms.GroupBox
    Friend WithEvents numInterference As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInteferenceTitle As System.Windows.Forms.Label
    Friend WithEvents lblCurativeProficiency As System.Windows.Forms.Label
    Friend WithEvents numCurativeProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDeprecatingProficiency As System.Windows.Forms.Label
    Friend WithEvents numDeprecatingProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblForbiddenProficiency As System.Windows.Forms.Label
    Friend WithEvents numForbiddenProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDivineProficiency As System.Windows.Forms.Label
    Friend WithEvents numDivineProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblElementalProficiency As System.Windows.Forms.Label
    Friend WithEvents numElementalProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabFunFacts2 As System.Windows.Forms.TabPage
    Friend WithEvents lblCurativeProficiencyAdjusted As System.Windows.Forms.Label
    Friend WithEvents lblSupportiveProficiencyAdjusted As System.Windows.Forms.Label
    Friend WithEvents lblDeprecatingProficiencyAdjusted As System.Windows.Forms.Label
    Friend WithEvents lblCurativeProficiencyAdjustedTitle As System.Windows.Forms.Label
    Friend WithEvents lblSupportiveProficiencyAdjustedTitle As System.Windows.Forms.Label
    Friend WithEvents lblDeprecatingProficiencyAdjustedTitle As System.Windows.Forms.Label
    Friend WithEvents lblForbiddenProficiencyAdjusted As System.Windows.Forms.Label
    Friend WithEvents lblDivineProficiencyAdjusted As System.Windows.Forms.Label
    Friend WithEvents lblElementalProficiencyAdjusted As System.Windows.Forms.Label
    Friend WithEvents lblForbiddenProficiencyAdjustedTitle As System.Windows.Forms.Label
    Friend WithEvents lblDivineProficiencyAdjustedTitle As System.Windows.Forms.Label
    Friend WithEvents lblElementalProficiencyAdjustedTitle As System.Windows.Forms.Label
    Friend WithEvents lblInnateUpkeepActual As System.Windows.Forms.Label
    Friend WithEvents lblInnateUpkeepActualTitle As System.Windows.Forms.Label
    Friend WithEvents lblAvoidancePhysicalWithShadow As System.Windows.Forms.Label
    Friend WithEvents lblAvoidancePhysicalTitleWithShadow As System.Windows.Forms.Label
    Friend WithEvents lblRegenII As System.Windows.Forms.Label
    Friend WithEvents lblRegenIITitle As System.Windows.Forms.Label
    Friend WithEvents lblRegenI As System.Windows.Forms.Label
    Friend WithEvents lblRegenITitle As System.Windows.Forms.Label
    Friend WithEvents btnMultiplicativeCalc As System.Windows.Forms.Button
    Friend WithEvents grpWeaponProficiency As System.Windows.Forms.GroupBox
    Friend WithEvents numOnehandedProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lblDualWielding As System.Windows.Forms.Label
    Friend WithEvents lblOnehanded As System.Windows.Forms.Label
    Friend WithEvents lblTwoHanded As System.Windows.Forms.Label
    Friend WithEvents numStaffProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTwohandedProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDualwieldingProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpArmorProficiency As System.Windows.Forms.GroupBox
    Friend WithEvents numShieldProficiency As System.Windows.Forms.NumericUpDown
End Class
