''' <summary>
''' Works out the credit cost and the time needed to raise fourteen trainable levels from a current
''' value to a desired value, and shows the totals and the funds left over. Any change to a level
''' box or to the funds box runs Calculate. Calculate sets the shared discount field from the credit
''' perk setting, then rebuilds every row and total from scratch, calling Cost once for each row
''' that has levels to gain. Paired ValueChanged handlers keep each desired level at or above its
''' current level. Load zeroes the form and restores saved values, closing writes them back to
''' My.Settings, and the clear buttons reset one row or the whole form.
''' </summary>
Public Class frmTraining
    'Training cost defaults
    Private Const MISC_BASE As Integer = 5000
    Private Const ADEPT_BASE As Integer = 50
    Private Const KAMP_BASE As Integer = 100
    Private Const PTANK_BASE As Integer = 2000
    Private Const ABILITY_BASE As Integer = 500
    Private Const SETCOLLECTOR_BASE As Integer = 12500
    Private Const PACKRAT_BASE As Integer = 20000
    Private Const RAURA_BASE As Integer = 25000
    Private Const SCAV_BASE As Integer = 500
    Private Const LUCK_BASE As Integer = 1000
    Private Const QUARTER_BASE As Integer = 2000
    Private Const ARCH_BASE As Integer = 3000
    Private Const SPEL_BASE As Integer = 20000
    Private Const ASS_BASE As Integer = 50000
    ''' <summary>
    ''' Per-level increments added to the base values above. For example, karma amp level 3 uses 100
    ''' + 25 * 3 = 175 as its term before the exponent and discount.
    ''' </summary>
    Private Const MISC_COST As Integer = 100
    Private Const ADEPT_COST As Integer = 10
    Private Const KAMP_COST As Integer = 25
    Private Const PTANK_COST As Integer = 1000
    Private Const ABILITY_COST As Integer = 100
    Private Const SETCOLLECTOR_COST As Integer = 12500
    Private Const PACKRAT_COST As Integer = 20000
    Private Const RAURA_COST As Integer = 25000
    Private Const SCAV_COST As Integer = 200
    Private Const LUCK_COST As Integer = 1000
    Private Const QUARTER_COST As Integer = 1500
    Private Const ARCH_COST As Integer = 2000
    Private Const SPEL_COST As Integer = 20000
    Private Const ASS_COST As Integer = 50000
    'Training difficulty factors
    Private Const MISC_EXP As Double = 0.0280232009
    Private Const ADEPT_EXP As Double = 0.002417108
    Private Const KAMP_EXP As Double = 0.0
    Private Const PTANK_EXP As Double = 0.0
    Private Const ABILITY_EXP As Double = 0.00313703165
    Private Const SETCOLLECTOR_EXP As Double = 0.0
    Private Const PACKRAT_EXP As Double = 0.0
    Private Const RAURA_EXP As Double = 0.0
    Private Const SCAV_EXP As Double = 0.015191871
    Private Const LUCK_EXP As Double = 0.0246522613
    Private Const QUARTER_EXP As Double = 0.0295264091
    Private Const ARCH_EXP As Double = 0.0688375969
    Private Const SPEL_EXP As Double = 0.0
    Private Const ASS_EXP As Double = 0.0058690916
    'Training time defaults
    Private Const MISC_TIME As Integer = 1
    Private Const ADEPT_TIME As Integer = 1
    Private Const KAMP_TIME As Integer = 1
    Private Const KSH_TIME As Integer = 4
    Private Const PTANK_TIME As Integer = 8
    Private Const ABILITY_TIME As Integer = 8
    Private Const SETCOLLECTOR_TIME As Integer = 12
    Private Const PACKRAT_TIME As Integer = 12
    Private Const RAURA_TIME As Integer = 24
    Private Const SCAV_TIME As Integer = 4
    Private Const LUCK_TIME As Integer = 8
    Private Const QUARTER_TIME As Integer = 12
    Private Const ARCH_TIME As Integer = 24
    Private Const SPEL_TIME As Integer = 12
    Private Const ASS_TIME As Integer = 24

    ''' <summary>
    ''' Fraction taken off each cost term, indexed by My.Settings.creditPerk. The setting must be 0
    ''' to 6, or the lookup raises IndexOutOfRangeException. Index 3 removes 0.08, so every term is
    ''' multiplied by 0.92.
    ''' </summary>
    Private TRAINDISCOUNT() As Double = {0, 0.02, 0.04, 0.08, 0.12, 0.16, 0.2}
    ''' <summary>
    ''' Discount in force for the current Calculate pass. Calculate writes it before its first Cost
    ''' call and Cost reads it, so Cost relies on Calculate having set it.
    ''' </summary>
    Private dblDiscount As Double

    ''' <summary>
    ''' Each assignment to a numeric box below raises that box's ValueChanged handler, so Calculate
    ''' already runs with the saved data as it is applied.
    ''' </summary>
    Private Sub frmTraining_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'put your custom form ico here:
        Me.Icon = My.Resources.icon_EHCalc_small
        'restores the window position saved on the last close
        Me.Location = My.Settings.trainingToolPosition

        ' Clear runs first so every row starts at zero with empty result boxes before the saved
        ' values arrive.
        Call Clear()
        Me.numCurrentFunds.Value = My.Settings.currentFunds
        ' Each current level is assigned before its desired level. If a saved current level is
        ' above the still-zero desired level, the current handler lifts desired to match, and the
        ' next line then sets the saved desired level. A saved desired level below current is
        ' pushed back up by the desired handler. A value outside a box's Minimum to Maximum range
        ' makes the assignment throw.
        Me.numMiscCur.Value = My.Settings.miscPostingCur
        Me.numMiscDes.Value = My.Settings.miscPostingDes
        Me.numAdeptCur.Value = My.Settings.adeptLearnerCur
        Me.numAdeptDes.Value = My.Settings.adeptLearnerDes
        Me.numKAmpCur.Value = My.Settings.karmaAmpCur
        Me.numKAmpDes.Value = My.Settings.karmaAmpDes
        Me.numPTankCur.Value = My.Settings.powerTankCur
        Me.numPTankDes.Value = My.Settings.powerTankDes
        Me.numAbilityCur.Value = My.Settings.skillBoostCur
        Me.numAbilityDes.Value = My.Settings.skillBoostDes
        Me.numSCCur.Value = My.Settings.SCCur
        Me.numSCDes.Value = My.Settings.SCDes
        Me.numPRCur.Value = My.Settings.PRCur
        Me.numPRDes.Value = My.Settings.PRDes
        Me.numRAuraCur.Value = My.Settings.refinedAuraCur
        Me.numRAuraDes.Value = My.Settings.refinedAuraDes
        Me.numScavCur.Value = My.Settings.numScavCur
        Me.numScavDes.Value = My.Settings.numScavDes
        Me.numLuckCur.Value = My.Settings.numLuckCur
        Me.numLuckDes.Value = My.Settings.numLuckDes
        Me.numQuarterCur.Value = My.Settings.numQuarterCur
        Me.numQuarterDes.Value = My.Settings.numQuarterDes
        Me.numArchCur.Value = My.Settings.numArchCur
        Me.numArchDes.Value = My.Settings.numArchDes

        ' Selects the funds text so that typing replaces the value instead of adding to it.
        Me.numCurrentFunds.Select(0, 20)
    End Sub


    ''' <summary>
    ''' Stores the window position and the entered levels for Load to restore. The result boxes are
    ''' not stored because Calculate rebuilds them from the levels.
    ''' </summary>
    Private Sub frmTraining_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        'window position
        My.Settings.trainingToolPosition = Me.Location
        'save the entered values
        My.Settings.currentFunds = Me.numCurrentFunds.Value
        My.Settings.miscPostingCur = Me.numMiscCur.Value
        My.Settings.miscPostingDes = Me.numMiscDes.Value
        My.Settings.adeptLearnerCur = Me.numAdeptCur.Value
        My.Settings.adeptLearnerDes = Me.numAdeptDes.Value
        My.Settings.karmaAmpCur = Me.numKAmpCur.Value
        My.Settings.karmaAmpDes = Me.numKAmpDes.Value
        My.Settings.powerTankCur = Me.numPTankCur.Value
        My.Settings.powerTankDes = Me.numPTankDes.Value
        My.Settings.skillBoostCur = Me.numAbilityCur.Value
        My.Settings.skillBoostDes = Me.numAbilityDes.Value
        My.Settings.SCCur = Me.numSCCur.Value
        My.Settings.SCDes = Me.numSCDes.Value
        My.Settings.PRCur = Me.numPRCur.Value
        My.Settings.PRDes = Me.numPRDes.Value
        My.Settings.refinedAuraCur = Me.numRAuraCur.Value
        My.Settings.refinedAuraDes = Me.numRAuraDes.Value
        My.Settings.numScavCur = Me.numScavCur.Value
        My.Settings.numScavDes = Me.numScavDes.Value
        My.Settings.numLuckCur = Me.numLuckCur.Value
        My.Settings.numLuckDes = Me.numLuckDes.Value
        My.Settings.numQuarterCur = Me.numQuarterCur.Value
        My.Settings.numQuarterDes = Me.numQuarterDes.Value
        My.Settings.numArchCur = Me.numArchCur.Value
        My.Settings.numArchDes = Me.numArchDes.Value

        ' Gives focus back to the form held in mMain.frmMainInstance as this form closes.
        mMain.frmMainInstance.Focus()
    End Sub

    ''' <summary>
    ''' Zeroes the level boxes and empties each row's result boxes and the totals. Each zero
    ''' assignment that changes a value raises ValueChanged and runs Calculate. Current is zeroed
    ''' before desired, so no handler sees current above desired during the reset. The remaining
    ''' funds box is left to those Calculate runs, which set it to the full current funds once no
    ''' row has a cost.
    ''' </summary>
    Private Sub Clear()
        Me.txtMiscTime.Clear()
        Me.txtMiscCost.Clear()
        Me.numMiscCur.Value = 0
        Me.numMiscDes.Value = 0

        Me.txtAdeptTime.Clear()
        Me.txtAdeptCost.Clear()
        Me.numAdeptCur.Value = 0
        Me.numAdeptDes.Value = 0

        Me.txtKAmpTime.Clear()
        Me.txtKAmpCost.Clear()
        Me.numKAmpCur.Value = 0
        Me.numKAmpDes.Value = 0

        Me.txtPTankTime.Clear()
        Me.txtPTankCost.Clear()
        Me.numPTankCur.Value = 0
        Me.numPTankDes.Value = 0

        Me.txtScavTime.Clear()
        Me.txtScavCost.Clear()
        Me.numScavCur.Value = 0
        Me.numScavDes.Value = 0

        Me.txtLuckTime.Clear()
        Me.txtLuckCost.Clear()
        Me.numLuckCur.Value = 0
        Me.numLuckDes.Value = 0

        Me.txtQuarterTime.Clear()
        Me.txtQuarterCost.Clear()
        Me.numQuarterCur.Value = 0
        Me.numQuarterDes.Value = 0

        Me.txtArchTime.Clear()
        Me.txtArchCost.Clear()
        Me.numArchCur.Value = 0
        Me.numArchDes.Value = 0

        Me.txtAbilityTime.Clear()
        Me.txtAbilityCost.Clear()
        Me.numAbilityCur.Value = 0
        Me.numAbilityDes.Value = 0

        Me.txtSCTime.Clear()
        Me.txtSCCost.Clear()
        Me.numSCCur.Value = 0
        Me.numSCDes.Value = 0

        Me.txtPRTime.Clear()
        Me.txtPRCost.Clear()
        Me.numPRCur.Value = 0
        Me.numPRDes.Value = 0

        Me.txtRAuraTime.Clear()
        Me.txtRAuraCost.Clear()
        Me.numRAuraCur.Value = 0
        Me.numRAuraDes.Value = 0

        ' The assimilator and spelunker rows are reset here as well as by their own buttons.
        Me.txtAssimilatorTime.Clear()
        Me.txtAssimilatorCost.Clear()
        Me.numAssimilatorCur.Value = 0
        Me.numAssimilatorDes.Value = 0

        Me.txtSpelunkerTime.Clear()
        Me.txtSpelunkerCost.Clear()
        Me.numSpelunkerCur.Value = 0
        Me.numSpelunkerDes.Value = 0

        ' The totals are cleared last, replacing whatever the Calculate runs triggered above have
        ' just written.
        Me.txtTimeTotal.Clear()
        Me.txtCostTotal.Clear()
    End Sub

    ''' <summary>
    ''' Runs when any of the listed level boxes gains focus. Casting sender lets one handler serve
    ''' every box.
    ''' </summary>
    Private Sub TrainingLevelNumber_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
      numAdeptCur.Enter, numAdeptDes.Enter, numKAmpCur.Enter, numKAmpDes.Enter, numPTankCur.Enter, numPTankDes.Enter, numScavCur.Enter, _
      numScavDes.Enter, numLuckCur.Enter, numLuckDes.Enter, numQuarterCur.Enter, numQuarterDes.Enter, numArchCur.Enter, numArchDes.Enter, _
      numSCCur.Enter, numSCDes.Enter, numAbilityCur.Enter, numAbilityDes.Enter, numPRCur.Enter, numPRDes.Enter, numRAuraCur.Enter, numRAuraDes.Enter

        'Highlights the text in the NumericUpDown
        Dim HighlightNumBox As System.Windows.Forms.NumericUpDown
        HighlightNumBox = CType(sender, System.Windows.Forms.NumericUpDown)
        ' Selects the first four characters, which covers any value of up to four digits, so a new
        ' entry replaces it.
        HighlightNumBox.Select(0, 4)
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click

        'ask for clear the UI
        Dim uInput As System.Windows.Forms.DialogResult

        ' The form is reset only on Yes. No leaves every box unchanged.
        uInput = MessageBox.Show("Are you sure you want to clear?", "EH Calculator", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If uInput = System.Windows.Forms.DialogResult.Yes Then Clear()

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing raises FormClosing, which saves the position and levels before the form goes
        ' away.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Recomputes every row from the form's current values instead of only the changed row, so any
    ''' handler can call it. For each row, a desired level above current gives a Cost result and a
    ''' levels-times-unit time, and both are added to the totals. Otherwise the row's boxes are
    ''' blanked and the row adds nothing. Remaining funds is current funds minus the total cost, and
    ''' it goes negative when the plan costs more than the funds.
    ''' </summary>
    Private Sub Calculate()

        Dim trainCurrentLevel As Integer
        Dim trainDesiredLevel As Integer
        ' The running totals start at zero on each pass, so earlier results never carry over.
        Dim trainTimeTotal As Integer = 0
        Dim trainCostTotal As Integer = 0

        Dim trainCost As Integer
        Dim trainTime As Integer

        Dim currentfunds As Integer
        Dim remainingFunds As Integer

        Dim creditPerk As Integer

        ' Convert.ToInt32 rounds the Decimal box value to a whole number, with halves going to the
        ' even number.
        currentfunds = Convert.ToInt32(Me.numCurrentFunds.Value)
        creditPerk = My.Settings.creditPerk
        ' Set here, before the first Cost call, because Cost reads dblDiscount instead of taking
        ' it as a parameter. For example, creditPerk 2 gives 0.04.
        dblDiscount = TRAINDISCOUNT(creditPerk)


        'misc
        trainCurrentLevel = Convert.ToInt32(Me.numMiscCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numMiscDes.Value)

        ' Equal levels, or a desired level below current, mean there is nothing to train. The row
        ' is blanked and adds nothing to the totals.
        If trainDesiredLevel > trainCurrentLevel Then

            ' Misc from 0 to 1 with no discount costs exactly 5000, because the exponent at level
            ' 0 is 1.
            trainCost = Cost(MISC_BASE, MISC_COST, MISC_EXP, trainCurrentLevel, trainDesiredLevel)
            ' Time is linear in the level gap. Misc from 3 to 7 gives 4 * 1 = 4.
            trainTime = (trainDesiredLevel - trainCurrentLevel) * MISC_TIME

            ' The "#,#" format groups thousands, so 12345 shows as 12,345 with the culture's
            ' separator, and it turns 0 into an empty string.
            Me.txtMiscCost.Text = trainCost.ToString("#,#")
            Me.txtMiscTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            ' Integer addition is overflow-checked in Visual Basic by default, so a total past
            ' Integer.MaxValue raises OverflowException.
            trainCostTotal += trainCost

        Else
            Me.txtMiscCost.Text = ""
            Me.txtMiscTime.Text = ""

        End If

        'adept
        trainCurrentLevel = Convert.ToInt32(Me.numAdeptCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numAdeptDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Adept from 0 to 1 costs 50 * (1 - discount) before rounding, because the first
            ' term's exponent is 1.
            trainCost = Cost(ADEPT_BASE, ADEPT_COST, ADEPT_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * ADEPT_TIME

            Me.txtAdeptCost.Text = trainCost.ToString("#,#")
            Me.txtAdeptTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtAdeptCost.Text = ""
            Me.txtAdeptTime.Text = ""

        End If

        'assimilator
        trainCurrentLevel = Convert.ToInt32(Me.numAssimilatorCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numAssimilatorDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Assimilator has the largest base and per-level cost of all rows, and each level adds
            ' 24 to the time.
            trainCost = Cost(ASS_BASE, ASS_COST, ASS_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * ASS_TIME

            Me.txtAssimilatorCost.Text = trainCost.ToString("#,#")
            Me.txtAssimilatorTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtAssimilatorCost.Text = ""
            Me.txtAssimilatorTime.Text = ""

        End If

        'kamp
        trainCurrentLevel = Convert.ToInt32(Me.numKAmpCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numKAmpDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' With a zero factor the cost is a plain arithmetic series. From 0 to 2 with no
            ' discount it is 100 + 125 = 225, and at creditPerk 2 it is 96 + 120 = 216.
            trainCost = Cost(KAMP_BASE, KAMP_COST, KAMP_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * KAMP_TIME

            Me.txtKAmpCost.Text = trainCost.ToString("#,#")
            Me.txtKAmpTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtKAmpCost.Text = ""
            Me.txtKAmpTime.Text = ""

        End If

        'setcollector
        trainCurrentLevel = Convert.ToInt32(Me.numSCCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numSCDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Base and step are both 12500 with a zero factor, so level i costs 12500 * (i + 1)
            ' before discount. From 0 to 2 that is 12500 + 25000 = 37500.
            trainCost = Cost(SETCOLLECTOR_BASE, SETCOLLECTOR_COST, SETCOLLECTOR_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * SETCOLLECTOR_TIME

            Me.txtSCCost.Text = trainCost.ToString("#,#")
            Me.txtSCTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtSCCost.Text = ""
            Me.txtSCTime.Text = ""

        End If

        'ptank
        trainCurrentLevel = Convert.ToInt32(Me.numPTankCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numPTankDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Power tank from 1 to 3 with no discount costs 3000 + 4000 = 7000, and the time is 2
            ' * 8 = 16.
            trainCost = Cost(PTANK_BASE, PTANK_COST, PTANK_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * PTANK_TIME

            Me.txtPTankCost.Text = trainCost.ToString("#,#")
            Me.txtPTankTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtPTankCost.Text = ""
            Me.txtPTankTime.Text = ""

        End If

        'scav
        trainCurrentLevel = Convert.ToInt32(Me.numScavCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numScavDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' The term at level i is (500 + 200 * i) raised to 1 + SCAV_EXP * i. Because the
            ' factor is nonzero, each level costs more than linear growth alone would give.
            trainCost = Cost(SCAV_BASE, SCAV_COST, SCAV_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * SCAV_TIME

            Me.txtScavCost.Text = trainCost.ToString("#,#")
            Me.txtScavTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtScavCost.Text = ""
            Me.txtScavTime.Text = ""

        End If

        'luck
        trainCurrentLevel = Convert.ToInt32(Me.numLuckCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numLuckDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Luck from 0 to 1 costs 1000 * (1 - discount), and the time is 8.
            trainCost = Cost(LUCK_BASE, LUCK_COST, LUCK_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * LUCK_TIME

            Me.txtLuckCost.Text = trainCost.ToString("#,#")
            Me.txtLuckTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtLuckCost.Text = ""
            Me.txtLuckTime.Text = ""

        End If

        'quartermaster
        trainCurrentLevel = Convert.ToInt32(Me.numQuarterCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numQuarterDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Quartermaster adds 12 to the time for each level gained.
            trainCost = Cost(QUARTER_BASE, QUARTER_COST, QUARTER_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * QUARTER_TIME

            Me.txtQuarterCost.Text = trainCost.ToString("#,#")
            Me.txtQuarterTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtQuarterCost.Text = ""
            Me.txtQuarterTime.Text = ""

        End If

        'archeologist
        trainCurrentLevel = Convert.ToInt32(Me.numArchCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numArchDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Archeologist has the largest difficulty factor, so its exponent grows fastest as the
            ' levels rise.
            trainCost = Cost(ARCH_BASE, ARCH_COST, ARCH_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * ARCH_TIME

            Me.txtArchCost.Text = trainCost.ToString("#,#")
            Me.txtArchTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtArchCost.Text = ""
            Me.txtArchTime.Text = ""

        End If

        'ability
        trainCurrentLevel = Convert.ToInt32(Me.numAbilityCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numAbilityDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Ability from 0 to 1 costs 500 before discount, and the time is 8.
            trainCost = Cost(ABILITY_BASE, ABILITY_COST, ABILITY_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * ABILITY_TIME

            Me.txtAbilityCost.Text = trainCost.ToString("#,#")
            Me.txtAbilityTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtAbilityCost.Text = ""
            Me.txtAbilityTime.Text = ""

        End If

        'spelunker
        trainCurrentLevel = Convert.ToInt32(Me.numSpelunkerCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numSpelunkerDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' The factor is 0.0, so level i costs 20000 + 20000 * i before discount.
            trainCost = Cost(SPEL_BASE, SPEL_COST, SPEL_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * SPEL_TIME

            Me.txtSpelunkerCost.Text = trainCost.ToString("#,#")
            Me.txtSpelunkerTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtSpelunkerCost.Text = ""
            Me.txtSpelunkerTime.Text = ""

        End If

        'packrat
        trainCurrentLevel = Convert.ToInt32(Me.numPRCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numPRDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Packrat level i costs 20000 * (i + 1) before discount. From 0 to 1 that is 20000,
            ' and the time is 12.
            trainCost = Cost(PACKRAT_BASE, PACKRAT_COST, PACKRAT_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * PACKRAT_TIME

            Me.txtPRCost.Text = trainCost.ToString("#,#")
            Me.txtPRTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtPRCost.Text = ""
            Me.txtPRTime.Text = ""

        End If

        'refined aura
        trainCurrentLevel = Convert.ToInt32(Me.numRAuraCur.Value)
        trainDesiredLevel = Convert.ToInt32(Me.numRAuraDes.Value)

        If trainDesiredLevel > trainCurrentLevel Then

            ' Refined aura from 0 to 1 costs 25000 before discount, and the time is 24.
            trainCost = Cost(RAURA_BASE, RAURA_COST, RAURA_EXP, trainCurrentLevel, trainDesiredLevel)
            trainTime = (trainDesiredLevel - trainCurrentLevel) * RAURA_TIME

            Me.txtRAuraCost.Text = trainCost.ToString("#,#")
            Me.txtRAuraTime.Text = trainTime.ToString

            trainTimeTotal += trainTime
            trainCostTotal += trainCost

        Else
            Me.txtRAuraCost.Text = ""
            Me.txtRAuraTime.Text = ""

        End If

        ' Computed after every row so that it reflects the whole total. A total above current
        ' funds makes it negative, and it is then shown with a leading minus sign.
        remainingFunds = currentfunds - trainCostTotal
        Me.txtCostTotal.Text = trainCostTotal.ToString("#,#")
        ' A time total of 0 is shown as an empty box because of the "#,#" format.
        Me.txtTimeTotal.Text = trainTimeTotal.ToString("#,#")

        Me.txtRemainingFunds.Text = remainingFunds.ToString("#,#")

    End Sub

    ''' <summary>
    ''' Adds one term for each level step from startlvl through stoplvl - 1, so stoplvl is the level
    ''' reached, not a level paid for. Each term is (basecost + levelcost * i) raised to 1 + exp *
    ''' i, multiplied by 1 - dblDiscount and rounded to a whole number with halves away from zero.
    ''' If stoplvl is not above startlvl, the loop does not run and the result is 0.
    ''' </summary>
    Private Function Cost(ByVal basecost As Integer, ByVal levelcost As Integer, ByVal exp As Double, ByVal startlvl As Integer, ByVal stoplvl As Integer) As Integer

        Dim i As Integer
        Dim sum As Integer = 0

        For i = startlvl To stoplvl - 1
            ' Each term is rounded before it is added, so the sum can differ by a few units from
            ' rounding the exact total once. CInt raises OverflowException if a single term falls
            ' outside the Integer range.
            sum = sum + CInt(Math.Round(Math.Pow((basecost + levelcost * i), 1 + exp * i) * (1 - dblDiscount), MidpointRounding.AwayFromZero))
        Next

        Return sum
    End Function

    ''' <summary>
    ''' Resets only the misc row. Zeroing the boxes raises ValueChanged, which reruns Calculate and
    ''' updates the totals and remaining funds.
    ''' </summary>
    Private Sub btnClearMisc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearMisc.Click
        Me.txtMiscTime.Clear()
        Me.txtMiscCost.Clear()
        Me.numMiscCur.Value = 0
        Me.numMiscDes.Value = 0
    End Sub

    ''' <summary>
    ''' Same per-row reset as misc, for adept. The follow-up Calculate drops this row's cost from
    ''' the totals.
    ''' </summary>
    Private Sub btnClearAL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearAL.Click
        Me.txtAdeptTime.Clear()
        Me.txtAdeptCost.Clear()
        Me.numAdeptCur.Value = 0
        Me.numAdeptDes.Value = 0
    End Sub

    Private Sub btnClearKA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearKA.Click
        Me.txtKAmpTime.Clear()
        Me.txtKAmpCost.Clear()
        Me.numKAmpCur.Value = 0
        Me.numKAmpDes.Value = 0
    End Sub

    Private Sub btnClearPT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearPT.Click
        Me.txtPTankTime.Clear()
        Me.txtPTankCost.Clear()
        Me.numPTankCur.Value = 0
        Me.numPTankDes.Value = 0
    End Sub

    Private Sub btnClearAB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearAB.Click
        Me.txtAbilityTime.Clear()
        Me.txtAbilityCost.Clear()
        Me.numAbilityCur.Value = 0
        Me.numAbilityDes.Value = 0
    End Sub

    Private Sub btnClearSC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearSC.Click
        Me.txtSCTime.Clear()
        Me.txtSCCost.Clear()
        Me.numSCCur.Value = 0
        Me.numSCDes.Value = 0
    End Sub

    Private Sub btnClearPRat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearPRat.Click
        Me.txtPRTime.Clear()
        Me.txtPRCost.Clear()
        Me.numPRCur.Value = 0
        Me.numPRDes.Value = 0
    End Sub

    Private Sub btnClearRA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearRA.Click
        Me.txtRAuraTime.Clear()
        Me.txtRAuraCost.Clear()
        Me.numRAuraCur.Value = 0
        Me.numRAuraDes.Value = 0
    End Sub

    ''' <summary>
    ''' Only blanks the two total boxes. The next Calculate writes them again.
    ''' </summary>
    Private Sub btnClearTotal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearTotal.Click
        Me.txtTimeTotal.Clear()
        Me.txtCostTotal.Clear()
    End Sub

    Private Sub btnClearScav_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearScav.Click
        Me.txtScavTime.Clear()
        Me.txtScavCost.Clear()
        Me.numScavCur.Value = 0
        Me.numScavDes.Value = 0
    End Sub

    Private Sub btnClearLuck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearLuck.Click
        Me.txtLuckTime.Clear()
        Me.txtLuckCost.Clear()
        Me.numLuckCur.Value = 0
        Me.numLuckDes.Value = 0
    End Sub

    Private Sub btnQuarterClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQuarterClear.Click
        Me.txtQuarterTime.Clear()
        Me.txtQuarterCost.Clear()
        Me.numQuarterCur.Value = 0
        Me.numQuarterDes.Value = 0
    End Sub

    Private Sub btnArchClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArchClear.Click
        Me.txtArchTime.Clear()
        Me.txtArchCost.Clear()
        Me.numArchCur.Value = 0
        Me.numArchDes.Value = 0
    End Sub

    ''' <summary>
    ''' The assimilator row resets the same way, and its ValueChanged handlers recalculate the
    ''' totals.
    ''' </summary>
    Private Sub btnClearAssimilator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearAssimilator.Click
        Me.txtAssimilatorTime.Clear()
        Me.txtAssimilatorCost.Clear()
        Me.numAssimilatorCur.Value = 0
        Me.numAssimilatorDes.Value = 0
    End Sub

    Private Sub btnClearSpelunker_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearSpelunker.Click
        Me.txtSpelunkerTime.Clear()
        Me.txtSpelunkerCost.Clear()
        Me.numSpelunkerCur.Value = 0
        Me.numSpelunkerDes.Value = 0
    End Sub

    ''' <summary>
    ''' Keeps desired at or above current. When current rises past desired, desired is lifted to
    ''' match, which raises desired's own handler. That handler finds the two equal and runs
    ''' Calculate, so Calculate still runs once. Example: current 3 and desired 5, then current is
    ''' set to 7; desired becomes 7 and the row shows nothing to train.
    ''' </summary>
    Private Sub numMiscCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMiscCur.ValueChanged

        If Me.numMiscCur.Value > Me.numMiscDes.Value Then
            Me.numMiscDes.Value = Me.numMiscCur.Value
            ' Highlights the adjusted desired value so the user can type a new target right away.
            Me.numMiscDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the misc pair. When desired has to be raised, the desired handler runs
    ''' Calculate instead of this one.
    ''' </summary>
    Private Sub numAdeptCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAdeptCur.ValueChanged

        If Me.numAdeptCur.Value > Me.numAdeptDes.Value Then
            Me.numAdeptDes.Value = Me.numAdeptCur.Value
            Me.numAdeptDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numAssimilatorCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAssimilatorCur.ValueChanged

        If Me.numAssimilatorCur.Value > Me.numAssimilatorDes.Value Then
            Me.numAssimilatorDes.Value = Me.numAssimilatorCur.Value
            Me.numAssimilatorDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    ''' <summary>
    ''' When desired has to be raised, the karma amp row is recalculated through
    ''' numKAmpDes_ValueChanged.
    ''' </summary>
    Private Sub numKAmpCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKAmpCur.ValueChanged

        If Me.numKAmpCur.Value > Me.numKAmpDes.Value Then
            Me.numKAmpDes.Value = Me.numKAmpCur.Value
            Me.numKAmpDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numSCCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSCCur.ValueChanged

        If Me.numSCCur.Value > Me.numSCDes.Value Then
            Me.numSCDes.Value = Me.numSCCur.Value
            Me.numSCDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numPTankCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPTankCur.ValueChanged

        If Me.numPTankCur.Value > Me.numPTankDes.Value Then
            Me.numPTankDes.Value = Me.numPTankCur.Value
            Me.numPTankDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numScavCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numScavCur.ValueChanged

        If Me.numScavCur.Value > Me.numScavDes.Value Then
            Me.numScavDes.Value = Me.numScavCur.Value
            Me.numScavDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numLuckCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLuckCur.ValueChanged

        If Me.numLuckCur.Value > Me.numLuckDes.Value Then
            Me.numLuckDes.Value = Me.numLuckCur.Value
            Me.numLuckDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numQuarterCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numQuarterCur.ValueChanged

        If Me.numQuarterCur.Value > Me.numQuarterDes.Value Then
            Me.numQuarterDes.Value = Me.numQuarterCur.Value
            Me.numQuarterDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numArchCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numArchCur.ValueChanged

        If Me.numArchCur.Value > Me.numArchDes.Value Then
            Me.numArchDes.Value = Me.numArchCur.Value
            Me.numArchDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numAbilityCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAbilityCur.ValueChanged

        If Me.numAbilityCur.Value > Me.numAbilityDes.Value Then
            Me.numAbilityDes.Value = Me.numAbilityCur.Value
            Me.numAbilityDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    ''' <summary>
    ''' When current does not pass desired, Calculate runs directly so the spelunker row and the
    ''' totals follow the new current level.
    ''' </summary>
    Private Sub numSpelunkerCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSpelunkerCur.ValueChanged

        If Me.numSpelunkerCur.Value > Me.numSpelunkerDes.Value Then
            Me.numSpelunkerDes.Value = Me.numSpelunkerCur.Value
            Me.numSpelunkerDes.Select(0, 6)
        Else
            Calculate()
        End If
    End Sub
    Private Sub numPRCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPRCur.ValueChanged

        If Me.numPRCur.Value > Me.numPRDes.Value Then
            Me.numPRDes.Value = Me.numPRCur.Value
            Me.numPRDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numRAuraCur_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numRAuraCur.ValueChanged

        If Me.numRAuraCur.Value > Me.numRAuraDes.Value Then
            Me.numRAuraDes.Value = Me.numRAuraCur.Value
            Me.numRAuraDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    ''' <summary>
    ''' Pushes a desired level below current back up to current. That assignment raises this handler
    ''' again, which then sees equal values and runs Calculate.
    ''' </summary>
    Private Sub numMiscDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMiscDes.ValueChanged

        If Me.numMiscCur.Value > Me.numMiscDes.Value Then
            Me.numMiscDes.Value = Me.numMiscCur.Value
            Me.numMiscDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numAdeptDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAdeptDes.ValueChanged

        If Me.numAdeptCur.Value > Me.numAdeptDes.Value Then
            Me.numAdeptDes.Value = Me.numAdeptCur.Value
            Me.numAdeptDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub


    ''' <summary>
    ''' Same rule as the misc pair, for assimilator. The extra handler call from the pushed-back
    ''' value is what leads to Calculate.
    ''' </summary>
    Private Sub numAssimilatorDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAssimilatorDes.ValueChanged

        If Me.numAssimilatorCur.Value > Me.numAssimilatorDes.Value Then
            Me.numAssimilatorDes.Value = Me.numAssimilatorCur.Value
            Me.numAssimilatorDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numKAmpDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numKAmpDes.ValueChanged

        If Me.numKAmpCur.Value > Me.numKAmpDes.Value Then
            Me.numKAmpDes.Value = Me.numKAmpCur.Value
            Me.numKAmpDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numSCDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSCDes.ValueChanged

        If Me.numSCCur.Value > Me.numSCDes.Value Then
            Me.numSCDes.Value = Me.numSCCur.Value
            Me.numSCDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numPTankDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPTankDes.ValueChanged

        If Me.numPTankCur.Value > Me.numPTankDes.Value Then
            Me.numPTankDes.Value = Me.numPTankCur.Value
            Me.numPTankDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numScavDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numScavDes.ValueChanged

        If Me.numScavCur.Value > Me.numScavDes.Value Then
            Me.numScavDes.Value = Me.numScavCur.Value
            Me.numScavDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numLuckDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLuckDes.ValueChanged

        If Me.numLuckCur.Value > Me.numLuckDes.Value Then
            Me.numLuckDes.Value = Me.numLuckCur.Value
            Me.numLuckDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numQuarterDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numQuarterDes.ValueChanged

        If Me.numQuarterCur.Value > Me.numQuarterDes.Value Then
            Me.numQuarterDes.Value = Me.numQuarterCur.Value
            Me.numQuarterDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    Private Sub numArchDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numArchDes.ValueChanged

        If Me.numArchCur.Value > Me.numArchDes.Value Then
            Me.numArchDes.Value = Me.numArchCur.Value
            Me.numArchDes.Select(0, 6)
        Else
            Calculate()
        End If
    End Sub

    ''' <summary>
    ''' Typing a target below ability's current level makes it jump back to the current level, and
    ''' the row then shows nothing to train.
    ''' </summary>
    Private Sub numAbilityDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAbilityDes.ValueChanged
        If Me.numAbilityCur.Value > Me.numAbilityDes.Value Then
            Me.numAbilityDes.Value = Me.numAbilityCur.Value
            Me.numAbilityDes.Select(0, 6)
        Else
            Calculate()
        End If
    End Sub

    Private Sub numSpelunkerDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSpelunkerDes.ValueChanged
        If Me.numSpelunkerCur.Value > Me.numSpelunkerDes.Value Then
            Me.numSpelunkerDes.Value = Me.numSpelunkerCur.Value
            Me.numSpelunkerDes.Select(0, 6)
        Else
            Calculate()
        End If
    End Sub

    Private Sub numPRDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPRDes.ValueChanged

        If Me.numPRCur.Value > Me.numPRDes.Value Then
            Me.numPRDes.Value = Me.numPRCur.Value
            Me.numPRDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    ''' <summary>
    ''' Refined aura follows the same desired-at-or-above-current rule as every other pair.
    ''' </summary>
    Private Sub numRAuraDes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numRAuraDes.ValueChanged

        If Me.numRAuraCur.Value > Me.numRAuraDes.Value Then
            Me.numRAuraDes.Value = Me.numRAuraCur.Value
            Me.numRAuraDes.Select(0, 6)
        Else
            Calculate()
        End If

    End Sub

    ''' <summary>
    ''' Funds affect only the remaining funds box, but Calculate rebuilds every row anyway.
    ''' </summary>
    Private Sub numCurrentFunds_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numCurrentFunds.ValueChanged
        Calculate()
    End Sub
End Class
