' Restores the form's numeric inputs and checkboxes from application settings when the form opens,
' recomputes every derived display from them, and writes them back when it closes. Loading sets
' the icon and screen position, fills every control, and only then runs the update routines, so
' each routine reads restored values rather than designer defaults. Closing always saves the
' position and most inputs, but saves a second group of values only while mMain.mblnSaveLock is
' False, then hands focus back to the main form. Separately, groups of labels, checkboxes and
' proficiency inputs are gathered into indexed arrays, and a flag records that this has happened.
' The fighting-chance routine turns attribute totals and weapon proficiencies into five capped
' percentages.
Partial Public Class frmHVStat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form is first shown; the icon and position are set before the controls
    ''' are filled so the window appears where it was last closed.
    ''' </summary>
    Private Sub frmHVStat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon_EHCalc_small
        ' Pairs with the closing handler, which stores Me.Location under the same setting, so the
        ' window reopens at its last position.
        Me.Location = My.Settings.hvStatToolPosition
        LoadHVStats()
    End Sub

    ''' <summary>
    ''' Mirrors LoadHVStats in reverse: each control value goes back to the setting it was read
    ''' from, so a value added to one routine must be added to the other to survive a restart.
    ''' </summary>
    Private Sub frmHVStat_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.hvStatToolPosition = Me.Location
        My.Settings.numPower = Me.numPower.Value
        My.Settings.numSTR = Me.numSTR.Value
        My.Settings.numDEX = Me.numDEX.Value
        My.Settings.numAGI = Me.numAGI.Value
        My.Settings.numEND = Me.numEND.Value
        My.Settings.numINT = Me.numINT.Value
        My.Settings.numWIS = Me.numWIS.Value
        My.Settings.numSTRPlus = Me.numSTRPlus.Value
        My.Settings.numDEXPlus = Me.numDEXPlus.Value
        My.Settings.numAGIPlus = Me.numAGIPlus.Value
        My.Settings.numENDPlus = Me.numENDPlus.Value
        My.Settings.numINTPlus = Me.numINTPlus.Value
        My.Settings.numWISPlus = Me.numWISPlus.Value
        My.Settings.snowflakeSTR = Me.numSnowflakeSTR.Value
        My.Settings.snowflakeDEX = Me.numSnowflakeDEX.Value
        My.Settings.snowflakeAGI = Me.numSnowflakeAGI.Value
        My.Settings.snowflakeEND = Me.numSnowflakeEND.Value
        My.Settings.snowflakeINT = Me.numSnowflakeINT.Value
        My.Settings.snowflakeWIS = Me.numSnowflakeWIS.Value
        My.Settings.evadeChance = Me.numEvade.Value
        My.Settings.shadowVeilAvoid = Me.numShadowVeilAvoidance.Value
        My.Settings.parryChance = Me.numParry.Value
        My.Settings.blockChance = Me.numBlock.Value
        My.Settings.resistChance = Me.numResist.Value
        My.Settings.innateProtectionChk = Me.chkInnateProtection.Checked
        ' The setting innateSOFChk holds chkInnateSOL; LoadHVStats reads the same pair back, so
        ' the mismatch in names is consistent in both directions.
        My.Settings.innateSOFChk = Me.chkInnateSOL.Checked
        My.Settings.innateHasteChk = Me.chkInnateHaste.Checked
        My.Settings.innateShadowVeilChk = Me.chkInnateShadowVeil.Checked
        My.Settings.innateArcanaLvl = Me.numInnateAcaneLvl.Value
        My.Settings.innateSpiritShieldChk = Me.chkInnateSpiritShield.Checked
        My.Settings.mobMagicHitChance = Me.numMobHitChanceMagical.Value
        My.Settings.mobAttackHitChance = Me.numMobHitChancePhysical.Value
        My.Settings.interference = Me.numInterference.Value
        My.Settings.elementalProficiency = Me.numElementalProficiency.Value
        My.Settings.divineProficiency = Me.numDivineProficiency.Value
        My.Settings.forbiddenProficiency = Me.numForbiddenProficiency.Value
        My.Settings.deprecatingProficiency = Me.numDeprecatingProficiency.Value
        My.Settings.supportiveProficiency = Me.numSupportiveProficiency.Value
        My.Settings.curativeProficiency = Me.numCurativeProficiency.Value
        My.Settings.onehandedProficiency = Me.numOnehandedProficiency.Value
        My.Settings.twohandedProficiency = Me.numTwohandedProficiency.Value
        My.Settings.dualwieldingProficiency = Me.numDualwieldingProficiency.Value
        My.Settings.staffProficiency = Me.numStaffProficiency.Value
        My.Settings.shieldProficiency = Me.numShieldProficiency.Value
        My.Settings.clothProficiency = Me.numClothProficiency.Value
        My.Settings.lightProficiency = Me.numLightProficiency.Value
        My.Settings.heavyProficiency = Me.numHeavyProficiency.Value

        ' When the lock flag is set, the level, absorb, spark of life, tank, haste, shadow veil
        ' and spirit shield settings keep their earlier stored values, and any edits to those
        ' controls are dropped on close.
        If mMain.mblnSaveLock = False Then
            My.Settings.henjutsuLevel = Me.numLevel.Value
            My.Settings.numAbsorb = Me.numAbsorb.Value
            My.Settings.numSparkofLife = Me.numSparkofLife.Value
            My.Settings.hptank = Me.numHPTank.Value
            My.Settings.mptank = Me.numMPTank.Value
            My.Settings.sptank = Me.numSPTank.Value
            My.Settings.octank = Me.numOCTank.Value
            My.Settings.haste = Me.numHaste.Value
            My.Settings.shadowVeil = Me.numShadowVeil.Value
            My.Settings.spiritShield = Me.numSpiritShield.Value
        End If

        ' Returns keyboard focus to the main form instance once the settings are updated.
        mMain.frmMainInstance.Focus()
    End Sub

    ''' <summary>
    ''' Setting NumericUpDown.Value outside the control's Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException, so each stored setting must fall inside its control's range or
    ''' loading stops partway.
    ''' </summary>
    Private Sub LoadHVStats()

        ' The level is restored unconditionally here, even though the closing handler only saves
        ' it while the save lock is off.
        Me.numLevel.Value = My.Settings.henjutsuLevel
        Me.numPower.Value = My.Settings.numPower
        Me.numSTR.Value = My.Settings.numSTR
        Me.numDEX.Value = My.Settings.numDEX
        Me.numAGI.Value = My.Settings.numAGI
        Me.numEND.Value = My.Settings.numEND
        Me.numINT.Value = My.Settings.numINT
        Me.numWIS.Value = My.Settings.numWIS
        Me.numSTRPlus.Value = My.Settings.numSTRPlus
        Me.numDEXPlus.Value = My.Settings.numDEXPlus
        Me.numAGIPlus.Value = My.Settings.numAGIPlus
        Me.numENDPlus.Value = My.Settings.numENDPlus
        Me.numINTPlus.Value = My.Settings.numINTPlus
        Me.numWISPlus.Value = My.Settings.numWISPlus
        Me.numSnowflakeSTR.Value = My.Settings.snowflakeSTR
        Me.numSnowflakeDEX.Value = My.Settings.snowflakeDEX
        Me.numSnowflakeAGI.Value = My.Settings.snowflakeAGI
        Me.numSnowflakeEND.Value = My.Settings.snowflakeEND
        Me.numSnowflakeINT.Value = My.Settings.snowflakeINT
        Me.numSnowflakeWIS.Value = My.Settings.snowflakeWIS
        Me.numHPTank.Value = My.Settings.hptank
        Me.numMPTank.Value = My.Settings.mptank
        Me.numSPTank.Value = My.Settings.sptank
        Me.numOCTank.Value = My.Settings.octank
        Me.numAbsorb.Value = My.Settings.numAbsorb
        Me.numSparkofLife.Value = My.Settings.numSparkofLife
        Me.numEvade.Value = My.Settings.evadeChance
        Me.numShadowVeilAvoidance.Value = My.Settings.shadowVeilAvoid
        Me.numParry.Value = My.Settings.parryChance
        Me.numBlock.Value = My.Settings.blockChance
        Me.numResist.Value = My.Settings.resistChance
        Me.numInnateAcaneLvl.Value = My.Settings.innateArcanaLvl
        Me.numHaste.Value = My.Settings.haste
        Me.numShadowVeil.Value = My.Settings.shadowVeil
        Me.numSpiritShield.Value = My.Settings.spiritShield
        Me.numMobHitChanceMagical.Value = My.Settings.mobMagicHitChance
        Me.numMobHitChancePhysical.Value = My.Settings.mobAttackHitChance
        Me.numInterference.Value = My.Settings.interference
        Me.numElementalProficiency.Value = My.Settings.elementalProficiency
        Me.numDivineProficiency.Value = My.Settings.divineProficiency
        Me.numForbiddenProficiency.Value = My.Settings.forbiddenProficiency
        Me.numDeprecatingProficiency.Value = My.Settings.deprecatingProficiency
        Me.numSupportiveProficiency.Value = My.Settings.supportiveProficiency
        Me.numCurativeProficiency.Value = My.Settings.curativeProficiency
        Me.numOnehandedProficiency.Value = My.Settings.onehandedProficiency
        Me.numTwohandedProficiency.Value = My.Settings.twohandedProficiency
        Me.numDualwieldingProficiency.Value = My.Settings.dualwieldingProficiency
        Me.numStaffProficiency.Value = My.Settings.staffProficiency
        Me.numShieldProficiency.Value = My.Settings.shieldProficiency
        Me.numClothProficiency.Value = My.Settings.clothProficiency
        Me.numLightProficiency.Value = My.Settings.lightProficiency
        Me.numHeavyProficiency.Value = My.Settings.heavyProficiency
        Me.chkInnateProtection.Checked = My.Settings.innateProtectionChk
        Me.chkInnateSOL.Checked = My.Settings.innateSOFChk
        Me.chkInnateHaste.Checked = My.Settings.innateHasteChk
        Me.chkInnateShadowVeil.Checked = My.Settings.innateShadowVeilChk
        Me.chkInnateSpiritShield.Checked = My.Settings.innateSpiritShieldChk

        ' The derived displays are recomputed only after every input has been restored, so none of
        ' them is calculated from a mix of old and new values.
        UpdateStats()
        UpdateAvoidanceStats()
        UpdateProficiencies()
        UpdateFightingChance()
        UpdateInnateArcanaUpkeep()
    End Sub

    ''' <summary>
    ''' Fills the control arrays by fixed index, so each array must have room for indices 0 to 5, or
    ''' 0 to 4 for the checkboxes. Code that loops over an array relies on this order.
    ''' </summary>
    Private Sub InitializeControlArrays()

        'potion price arrays
        'HP items
        HPITEMLABELS(0) = lblLesserHPPotion
        HPITEMLABELS(1) = lblAverageHPPotion
        HPITEMLABELS(2) = lblGreaterHPPotion
        HPITEMLABELS(3) = lblSuperiorHPPotion
        HPITEMLABELS(4) = lblGodlyHPPotion
        HPITEMLABELS(5) = lblElixirHP

        'MP items
        MPITEMLABELS(0) = lblLesserMPPotion
        MPITEMLABELS(1) = lblAverageMPPotion
        MPITEMLABELS(2) = lblGreaterMPPotion
        MPITEMLABELS(3) = lblSuperiorMPPotion
        MPITEMLABELS(4) = lblGodlyMPPotion
        MPITEMLABELS(5) = lblElixirMP

        'SP items
        SPITEMLABELS(0) = lblLesserSPPotion
        SPITEMLABELS(1) = lblAverageSPPotion
        SPITEMLABELS(2) = lblGreaterSPPotion
        SPITEMLABELS(3) = lblSuperiorSPPotion
        SPITEMLABELS(4) = lblGodlySPPotion
        SPITEMLABELS(5) = lblElixirSP

        'Innate arcana checkboxes
        INNATEARCANACHECKBOXES(0) = chkInnateProtection
        INNATEARCANACHECKBOXES(1) = chkInnateSOL
        INNATEARCANACHECKBOXES(2) = chkInnateHaste
        INNATEARCANACHECKBOXES(3) = chkInnateShadowVeil
        INNATEARCANACHECKBOXES(4) = chkInnateSpiritShield

        'proficiency input
        PROFICIENCYINPUT(0) = numElementalProficiency
        PROFICIENCYINPUT(1) = numDivineProficiency
        PROFICIENCYINPUT(2) = numForbiddenProficiency
        PROFICIENCYINPUT(3) = numDeprecatingProficiency
        PROFICIENCYINPUT(4) = numSupportiveProficiency
        PROFICIENCYINPUT(5) = numCurativeProficiency

        'proficiency output
        PROFICIENCYOUTPUT(0) = lblElementalProficiencyAdjusted
        PROFICIENCYOUTPUT(1) = lblDivineProficiencyAdjusted
        PROFICIENCYOUTPUT(2) = lblForbiddenProficiencyAdjusted
        PROFICIENCYOUTPUT(3) = lblDeprecatingProficiencyAdjusted
        PROFICIENCYOUTPUT(4) = lblSupportiveProficiencyAdjusted
        PROFICIENCYOUTPUT(5) = lblCurativeProficiencyAdjusted

        ' Set last, so any code that checks this flag sees fully populated arrays.
        blnControlsAssigned = True
    End Sub

    ''' <summary>
    ''' Combines base, bonus and snowflake values for each attribute, then computes five ability
    ''' chances in percent and writes them to the labels. It reads only the current control values
    ''' and writes only the five chance labels.
    ''' </summary>
    Private Sub UpdateFightingChance()
        Dim intSTR As Integer
        Dim intAGI As Integer
        Dim intDEX As Integer
        Dim intEND As Integer
        Dim intINT As Integer
        Dim intWIS As Integer
        Dim dblOnehandedProficiency As Double
        Dim dblTwohandedProficiency As Double
        Dim dblDualwieldingProficiency As Double
        Dim dblStaffProficiency As Double
        Dim dblShieldProficiency As Double

        Dim dblOverwhelmingStrikes As Double
        Dim dblCounterAttack As Double
        Dim dblDominoStrike As Double
        Dim dblOffhandStrike As Double
        Dim dblCoalescedMana As Double

        ' Each total adds the base, bonus and snowflake Decimal values and stores the sum in an
        ' Integer. A fractional sum is rounded on conversion, with halves going to the nearest
        ' even number.
        intSTR = numSTR.Value + numSTRPlus.Value + numSnowflakeSTR.Value
        intDEX = numDEX.Value + numDEXPlus.Value + numSnowflakeDEX.Value
        intAGI = numAGI.Value + numAGIPlus.Value + numSnowflakeAGI.Value
        intEND = numEND.Value + numENDPlus.Value + numSnowflakeEND.Value
        intINT = numINT.Value + numINTPlus.Value + numSnowflakeINT.Value
        intWIS = numWIS.Value + numWISPlus.Value + numSnowflakeWIS.Value

        dblOnehandedProficiency = numOnehandedProficiency.Value
        dblTwohandedProficiency = numTwohandedProficiency.Value
        dblDualwieldingProficiency = numDualwieldingProficiency.Value
        dblStaffProficiency = numStaffProficiency.Value
        dblShieldProficiency = numShieldProficiency.Value

        ' Each chance follows the same pattern: a base percentage, plus weighted attributes scaled
        ' up by proficiency divided by 200, then clamped at an upper cap. For example, STR 100,
        ' END 100 and one-handed proficiency 50 give 5 + (2 + 2) * 1.25 = 10.00%.
        dblOverwhelmingStrikes = 5 + (0.02 * intSTR + 0.02 * intEND) * (1 + dblOnehandedProficiency / 200)
        ' Only an upper bound is applied; no lower limit is enforced on the result.
        If dblOverwhelmingStrikes > 25 Then
            dblOverwhelmingStrikes = 25
        End If

        ' For example, STR 200, DEX 200 and shield proficiency 0 give 10 + (8 + 8) * 1 = 26.00%,
        ' which is below the 50 cap.
        dblCounterAttack = 10 + (0.04 * intSTR + 0.04 * intDEX) * (1 + dblShieldProficiency / 200)
        If dblCounterAttack > 50 Then
            dblCounterAttack = 50
        End If

        ' For example, STR 500, DEX 0 and two-handed proficiency 100 give 40 + 20 * 1.5 = 70.00%.
        ' Adding another 200 STR would exceed the cap, and the result would stop at 80.
        dblDominoStrike = 40 + (0.04 * intSTR + 0.02 * intDEX) * (1 + dblTwohandedProficiency / 200)
        If dblDominoStrike > 80 Then
            dblDominoStrike = 80
        End If

        ' AGI carries twice the weight of DEX here. For example, AGI 300, DEX 100 and
        ' dual-wielding proficiency 0 give 20 + 14 = 34.00%.
        dblOffhandStrike = 20 + (0.04 * intAGI + 0.02 * intDEX) * (1 + dblDualwieldingProficiency / 200)
        If dblOffhandStrike > 50 Then
            dblOffhandStrike = 50
        End If

        ' WIS carries twice the weight of INT, and staff proficiency scales both. For example, WIS
        ' 200, INT 100 and staff proficiency 200 give 10 + 10 * 2 = 30.00%, just below the 35 cap.
        dblCoalescedMana = 10 + (0.04 * intWIS + 0.02 * intINT) * (1 + dblStaffProficiency / 200)
        If dblCoalescedMana > 35 Then
            dblCoalescedMana = 35
        End If

        ' The "0.00" format always shows two decimals and uses the current culture's decimal
        ' separator, so 10 is shown as 10.00% in an English locale.
        lblOverwhelmingStrikesChance.Text = dblOverwhelmingStrikes.ToString("0.00") & "%"
        lblCounterAttackChance.Text = dblCounterAttack.ToString("0.00") & "%"
        lblDominoStrikeChance.Text = dblDominoStrike.ToString("0.00") & "%"
        lblOffhandStrikeChance.Text = dblOffhandStrike.ToString("0.00") & "%"
        lblCoalescedManaChance.Text = dblCoalescedMana.ToString("0.00") & "%"

    End Sub
End Class
