' Backs a calculator form that totals the cost of selected perks and the hath earned per day, then
' shows how much more is needed and how long earning it will take. Perk check boxes add or
' subtract their Tag value in the shared intPerkCost, while the server speed, hours, slot, aura
' and award controls feed UpdateRate, which rebuilds dblTotalRate. UpdateHathStats then reads
' intPerkCost, the custom and current values and dblTotalRate to fill in the needed amount and the
' day, hour and minute estimate, so the rate must be refreshed first, as Calculate does. The
' blnClearSettings flag stops recalculation while Clear resets controls in bulk, and closing the
' form copies the inputs and results into My.Settings.
Partial Public Class frmHath
    Inherits System.Windows.Forms.Form

    'General values

#Region "FORM CONTROL"
    ''' <summary>
    ''' Copies the window position, each perk box, the numeric inputs and the displayed result text
    ''' into My.Settings; results are stored as the text currently shown rather than recomputed.
    ''' Aura and award boxes are written only while mMain.mblnSaveLock is False, and focus goes back
    ''' to the main form instance as the last step.
    ''' </summary>
    Private Sub frmHath_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Locations
        My.Settings.hathCalcPosition = Me.Location

        'Save the settings
        My.Settings.perkMorePages = chkMorePages.Checked
        My.Settings.perkLotsPages = chkLotsPages.Checked
        My.Settings.perkTooManyPages = chkTooManyPages.Checked
        My.Settings.perkStrongLove = chkStrongLove.Checked
        My.Settings.perkStrongerLove = chkStrongerLove.Checked
        My.Settings.perkStrongestLove = chkStrongestLove.Checked
        My.Settings.perkAdsBeGone = chkAdsBeGone.Checked
        My.Settings.perkBigPicture = chkBigPicture.Checked
        My.Settings.perkThumbsUp = chkThumbsUp.Checked
        My.Settings.perkAllThumbs = chkAllThumbs.Checked
        My.Settings.perkBlackAura = chkBlackAura.Checked
        My.Settings.perkWhiteAura = chkWhiteAura.Checked
        My.Settings.perkQuickBrowse = chkQuick.Checked
        My.Settings.perkRainbowAura = chkRainbow.Checked
        My.Settings.perkOrganizedMind = chkOrganizedMind.Checked
        My.Settings.perkDisciplinedLearner = chkDisciplined.Checked
        My.Settings.perkThinkingCap = chkThinkingCap.Checked
        My.Settings.perkMentats = chkMentats.Checked
        My.Settings.perkLearningChip = chkLearningChip.Checked
        My.Settings.perkCyberneticBrain = chkCyberBrain.Checked
        My.Settings.perkPennyPincher = chkPennyPincher.Checked
        My.Settings.perkFrugality = chkFrugality.Checked
        My.Settings.perkMasterMiser = chkMasterMiser.Checked
        My.Settings.perkStockOptions = chkStockOptions.Checked
        My.Settings.perkShortSeller = chkShortSeller.Checked
        My.Settings.perkGoldenHandshake = chkGoldenHandshake.Checked
        My.Settings.perkStoism = chkStoism.Checked
        My.Settings.perkMeditation = chkMeditation.Checked
        My.Settings.perkFreedSpirit = chkFreedSpirit.Checked
        My.Settings.perkNirvana = chkNirvana.Checked
        My.Settings.perkDaemon = chkDaemon.Checked
        My.Settings.perkAttunedGrace = chkAttunedGrace.Checked
        My.Settings.perkFreeDust = chkFreeDust.Checked
        My.Settings.perkAttunedKnowledge = chkAttunedKnowledge.Checked
        My.Settings.perkGoldenCompasses = chkGoldenCompasses.Checked
        My.Settings.perkParadiseLost = chkParadiseLost.Checked

        My.Settings.perkTag1 = chkTagFlagging1.Checked
        My.Settings.perkTag2 = chkTagFlagging2.Checked
        My.Settings.perkTag3 = chkTagFlagging3.Checked
        My.Settings.perkTag4 = chkTagFlagging4.Checked
        My.Settings.perkPageEn1 = chkPageEn1.Checked
        My.Settings.perkPageEn2 = chkPageEn2.Checked
        My.Settings.perkPageEn3 = chkPageEn3.Checked
        My.Settings.perkPageEn4 = chkPageEn4.Checked
        My.Settings.perkPageEn5 = chkPageEn5.Checked
        My.Settings.perkPageEn6 = chkPageEn6.Checked
        My.Settings.perkPageEn7 = chkPageEn7.Checked
        My.Settings.perkInnateA1 = chkInnateA1.Checked
        My.Settings.perkInnateA2 = chkInnateA2.Checked
        My.Settings.perkInnateA3 = chkInnateA3.Checked
        My.Settings.perkInnateA4 = chkInnateA4.Checked
        My.Settings.perkInnateA5 = chkInnateA5.Checked
        My.Settings.perkCrystarium1 = chkCrystarium1.Checked
        My.Settings.perkCrystarium2 = chkCrystarium2.Checked
        My.Settings.perkCrystarium3 = chkCrystarium3.Checked

        ' Text boxes are saved as their formatted strings, for example "1,250" or "2d, 3h, 15m",
        ' not as parsed numbers.
        My.Settings.currentHath = numCurrentHath.Value
        My.Settings.totalHathRate = txtTotalRate.Text
        My.Settings.desiredHath = txtDesiredHath.Text
        My.Settings.neededhath = txtNeededHath.Text
        My.Settings.hathTime = txtTime.Text
        My.Settings.hServer1Speed = numSpeed1.Value
        My.Settings.hServer1Rate = txtRate1.Text
        My.Settings.hServer1Hours = numHours1.Value
        My.Settings.hServer2Speed = numSpeed2.Value
        My.Settings.hServer2Rate = txtRate2.Text
        My.Settings.hServer2Hours = numHours2.Value
        My.Settings.hServer3Speed = numSpeed3.Value
        My.Settings.hServer3Rate = txtRate3.Text
        My.Settings.hServer3Hours = numHours3.Value
        My.Settings.hathSlots = numSlots.Value
        My.Settings.hathSlotsRate = txtRateAdopt.Text
        My.Settings.customPerk = numCustom.Value
        'Saving auras
        If mMain.mblnSaveLock = False Then
            ' While the save lock is set, the aura and award settings keep whatever values they
            ' already held.
            My.Settings.goldAuraChecked = chkGold.Checked
            My.Settings.triAuraChecked = chkTriStar.Checked
            My.Settings.quintAuraChecked = chkQuint.Checked
            My.Settings.septuaAuraChecked = chkSeptua.Checked
            My.Settings.catgirlAuraChecked = chkCatgirl.Checked

            'Awards
            My.Settings.awardTwin = chkTwin.Checked
            My.Settings.awardDull = chkDull.Checked
            My.Settings.awardYellowCrystal = chkYellowCrystal.Checked
            My.Settings.awardBlueCrystal = chkBlueCrystal.Checked
            My.Settings.awardPurpleCrystal = chkPurpleCrystal.Checked
            My.Settings.awardHand = chkSnowflakeHand.Checked
            My.Settings.awardPride = chkSnowflakePride.Checked
            My.Settings.awardEsteem = chkSnowflakeEsteem.Checked
        End If

        'Redirects focus
        mMain.frmMainInstance.Focus()
    End Sub
#End Region

#Region "MATH"
    'Handles the current hath cap
    Private Sub perk_CheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMorePages.CheckedChanged, chkLotsPages.CheckedChanged, chkTooManyPages.CheckedChanged, chkStrongLove.CheckedChanged, chkStrongerLove.CheckedChanged, chkStrongestLove.CheckedChanged, chkAdsBeGone.CheckedChanged, chkBigPicture.CheckedChanged, chkThumbsUp.CheckedChanged, chkAllThumbs.CheckedChanged, chkBlackAura.CheckedChanged, chkWhiteAura.CheckedChanged, chkQuick.CheckedChanged, chkRainbow.CheckedChanged, chkOrganizedMind.CheckedChanged, chkDisciplined.CheckedChanged, chkThinkingCap.CheckedChanged, chkMentats.CheckedChanged, chkLearningChip.CheckedChanged, chkCyberBrain.CheckedChanged, chkPennyPincher.CheckedChanged, chkFrugality.CheckedChanged, chkMasterMiser.CheckedChanged, chkStockOptions.CheckedChanged, chkShortSeller.CheckedChanged, chkGoldenHandshake.CheckedChanged, chkStoism.CheckedChanged, chkMeditation.CheckedChanged, chkFreedSpirit.CheckedChanged, chkNirvana.CheckedChanged, chkDaemon.CheckedChanged, chkAttunedGrace.CheckedChanged, chkFreeDust.CheckedChanged, chkAttunedKnowledge.CheckedChanged, chkGoldenCompasses.CheckedChanged, chkParadiseLost.CheckedChanged, chkTagFlagging1.CheckedChanged, chkTagFlagging2.CheckedChanged, chkTagFlagging3.CheckedChanged, chkTagFlagging4.CheckedChanged, chkPageEn1.CheckedChanged, chkPageEn2.CheckedChanged, chkPageEn3.CheckedChanged, chkPageEn4.CheckedChanged, chkPageEn5.CheckedChanged, chkPageEn6.CheckedChanged, chkPageEn7.CheckedChanged, chkInnateA1.CheckedChanged, chkInnateA2.CheckedChanged, chkInnateA3.CheckedChanged, chkInnateA4.CheckedChanged, chkInnateA5.CheckedChanged, chkCrystarium1.CheckedChanged, chkCrystarium2.CheckedChanged, chkCrystarium3.CheckedChanged
        ' Each perk box carries its cost in its Tag, converted with CInt, so checking adds that
        ' cost to the running intPerkCost and unchecking takes the same amount back out; a Tag
        ' that is not numeric makes CInt throw.
        Dim perk As CheckBox
        perk = DirectCast(sender, CheckBox)

        ' Perks affect only the cost side, so only UpdateHathStats runs afterwards, using the
        ' dblTotalRate left by the last UpdateRate; during Clear the flag skips it.
        If perk.Checked = True Then
            intPerkCost += CInt(perk.Tag)
        Else
            intPerkCost -= CInt(perk.Tag)
        End If

        'Updates hath stats
        If blnClearSettings = False Then UpdateHathStats()

    End Sub

    ''' <summary>
    ''' Takes the target as the perk cost plus the custom amount and subtracts the current hath,
    ''' never going below zero. It then converts the shortfall into days, hours and minutes at
    ''' dblTotalRate per day, and it also stores the current value in the shared dblCurrent.
    ''' </summary>
    Public Sub UpdateHathStats()
        'Calculates the value of total perk cost
        Dim intTotalCost As Integer = intPerkCost + CInt(numCustom.Value)
        'Current hath count
        dblCurrent = numCurrentHath.Value
        'Calculates the difference between the two numbers
        Dim dblNeeded As Double
        ' Example: perks totalling 900 plus a custom 100 against 600 current gives 1000 - 600 =
        ' 400 needed; with 1200 current the target is already met and needed is 0.
        If intTotalCost > dblCurrent Then
            dblNeeded = intTotalCost - dblCurrent
            'Just prints what is needed with the difference is negative or equals to 0
        Else : dblNeeded = 0
        End If

        'Calculates the cost over time
        If dblTotalRate <> 0 And dblNeeded > 0 Then
            ' Days are whole days of earning, hours are the whole hours left after those days, and
            ' minutes are what remains after both, rounded. Worked example: 100 needed at 30 per
            ' day gives Day = Floor(3.33) = 3, Hours = Floor(100 / 1.25 - 72) = 8, Minutes =
            ' Round(4800 - 4800) = 0, shown as 3d, 8h, 0m.
            Dim Day As Integer = Math.Floor(dblNeeded / dblTotalRate)
            Dim Hours As Integer = Math.Floor(dblNeeded / (dblTotalRate / 24) - (Day * 24))
            ' Minutes use Math.Round rather than Floor, so a leftover such as 59.6 minutes becomes
            ' 60.
            Dim Minutes As Integer = Math.Round(dblNeeded / (dblTotalRate / 1440) - (((Day * 1440) + Hours * 60)))
            ' Minutes that round up to 60 carry into the hours, and 24 hours into the days.
            If Minutes = 60 Then Minutes = 0 : Hours += 1
            If Hours = 24 Then Hours = 0 : Day += 1
            ''Prints Results
            txtTime.Text = Day & "d, " & Hours & "h, " & Minutes & "m"

        Else
            ' Reached when nothing more is needed or the rate is zero, which also keeps the
            ' divisions above from running with a zero rate.
            txtTime.Text = "0d, 0h, 0m"
        End If

        'Text output
        txtDesiredHath.Text = intTotalCost.ToString("#,#")
        ' The target uses "#,#", which shows nothing at all for zero, while needed uses "#,0.00",
        ' so zero shows as 0.00; a target of 1234 shows as 1,234.
        txtNeededHath.Text = dblNeeded.ToString("#,0.00")
    End Sub

    ''' <summary>
    ''' Rebuilds dblTotalRate from scratch as a daily figure. Each of the three servers contributes
    ''' its tier rate scaled by its hours per day, then slots, at most one aura and any checked
    ''' awards are added as flat amounts. The per-server figures, the slot amount and the total are
    ''' written back to their text boxes, and UpdateHathStats relies on the total this leaves
    ''' behind.
    ''' </summary>
    Public Sub UpdateRate()
        'Obtains the tier and hath value from control panel
        Dim server(2) As Double
        Dim earnedHath(2) As Double
        Dim time(2) As Integer
        ' The total is reset first because every term below is added on to it.
        dblTotalRate = 0
        'Speed controls
        server(0) = numSpeed1.Value
        server(1) = numSpeed2.Value
        server(2) = numSpeed3.Value
        'Time controls
        time(0) = numHours1.Value
        time(1) = numHours2.Value
        time(2) = numHours3.Value
        'Hath Rate Control
        Dim slots As Integer = numSlots.Value
        'Counter
        Dim intCount As Integer
        For intCount = 0 To 2
            'Calculates the tier
            If server(intCount) > 0 And time(intCount) > 0 Then
                ' Cases are tested from top to bottom, so the speed takes the rate of the first
                ' max it is below; a speed that is not below any of the listed maxima falls
                ' through to TIER7RATE.
                Select Case server(intCount)
                    Case Is < TIER0MAX
                        earnedHath(intCount) = TIER0RATE
                    Case Is < TIER1MAX
                        earnedHath(intCount) = TIER1RATE
                    Case Is < TIER2MAX
                        earnedHath(intCount) = TIER2RATE
                    Case Is < TIER3MAX
                        earnedHath(intCount) = TIER3RATE
                    Case Is < TIER4MAX
                        earnedHath(intCount) = TIER4RATE
                    Case Is < TIER5MAX
                        earnedHath(intCount) = TIER5RATE
                    Case Is < TIER6MAX
                        earnedHath(intCount) = TIER6RATE
                    Case Else
                        earnedHath(intCount) = TIER7RATE
                End Select
                'Calculates final results
                earnedHath(intCount) *= (time(intCount) / 24)
                'Sets total hath rate
                dblTotalRate += earnedHath(intCount)
            Else
                ' A server with zero speed or zero hours earns nothing and adds nothing to the
                ' total. For active servers, the scaling above turns the full daily tier rate into
                ' a share, for example 12 hours gives half the tier rate.
                earnedHath(intCount) = 0
            End If
        Next intCount

        'Calculates and adds hath rate to total hath rate
        Dim hathRate As Integer = slots * SLOTRATE
        ' Slots add slots times SLOTRATE, held in an Integer, so if the product has a fraction it
        ' is rounded when assigned.
        dblTotalRate += hathRate

        'Adjust the Bio Aura value
        If chkGold.Checked = True Then
            ' Only the first checked aura in this ElseIf order is counted;
            ' chkMetallic_CheckedChanged also keeps at most one of them checked.
            dblTotalRate += GOLDRATE
        ElseIf chkTriStar.Checked = True Then
            dblTotalRate += TRIRATE
        ElseIf chkQuint.Checked = True Then
            dblTotalRate += QUINTRATE
        ElseIf chkSeptua.Checked = True Then
            dblTotalRate += SEPTUARATE
        ElseIf chkCatgirl.Checked = True Then
            dblTotalRate += CATGIRLRATE
        End If

        'Adjusts the award hath if checked
        If chkTwin.Checked = True Then
            ' Awards are independent Ifs, so every checked award adds its amount on top of the
            ' aura and the other awards.
            dblTotalRate += TWINRATE
        End If
        If chkDull.Checked = True Then
            dblTotalRate += DULLRATE
        End If
        If chkYellowCrystal.Checked = True Then
            dblTotalRate += YELLOWCRYSTALRATE
        End If
        If chkBlueCrystal.Checked = True Then
            dblTotalRate += BLUECRYSTALRATE
        End If
        If chkPurpleCrystal.Checked = True Then
            dblTotalRate += PURPLECRYSTALRATE
        End If
        If chkSnowflakeHand.Checked = True Then
            dblTotalRate += SNOWFLAKEHAND
        End If
        If chkSnowflakePride.Checked = True Then
            dblTotalRate += SNOWFLAKEPRIDE
        End If
        If chkSnowflakeEsteem.Checked = True Then
            dblTotalRate += SNOWFLAKEESTEEM
        End If

        'Outputs results
        txtTotalRate.Text = dblTotalRate.ToString("0.00")

        ' Per-server rates show two decimals, and an idle server shows 0.00; the slot amount uses
        ' "#,#", so zero slots leave that box empty.
        txtRate1.Text = earnedHath(0).ToString("0.00")
        txtRate2.Text = earnedHath(1).ToString("0.00")
        txtRate3.Text = earnedHath(2).ToString("0.00")
        txtRateAdopt.Text = hathRate.ToString("#,#")
    End Sub

    'Automatically highlights the numBox control box text
    Private Sub highlight(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSpeed1.Enter, numSpeed2.Enter, numSpeed3.Enter, numSlots.Enter, numCustom.Enter, numHours1.Enter, numHours2.Enter, numHours3.Enter, numCurrentHath.Enter, numCurrentHath.Leave
        ' Runs on entering each numeric box, and also on leaving numCurrentHath. It selects up to
        ' the first ten characters of the box's text, so typing replaces the old value.
        Dim num As NumericUpDown
        num = DirectCast(sender, NumericUpDown)
        num.Select(0, 10)
    End Sub
#End Region

#Region "BUTTONS"
    'Button controls
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing goes through frmHath_FormClosing, so the settings are saved the same way as when
        ' the window's own close button is used.
        Me.Close()

    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        Dim results As DialogResult
        results = MessageBox.Show("Are you sure you want to clear?", "EH Calculator",
                        MessageBoxButtons.YesNo,
                        MessageBoxIcon.Question)
        ' Any answer other than Yes leaves every value untouched.
        If results = DialogResult.Yes Then Clear()
    End Sub

    ''' <summary>
    ''' Resets the perk boxes, current hath, server, slot and custom inputs and the result boxes,
    ''' then recomputes once. Aura and award boxes are not touched, so the recomputed rate still
    ''' includes any that remain checked.
    ''' </summary>
    Private Sub Clear()
        ' Raising the flag first stops each uncheck and value reset below from recalculating on a
        ' half-cleared form; the perk handler still adjusts intPerkCost for every box it unchecks.
        blnClearSettings = True

        chkMorePages.Checked = False
        chkLotsPages.Checked = False
        chkTooManyPages.Checked = False
        chkStrongLove.Checked = False
        chkStrongerLove.Checked = False
        chkStrongestLove.Checked = False
        chkAdsBeGone.Checked = False
        chkBigPicture.Checked = False
        chkThumbsUp.Checked = False
        chkAllThumbs.Checked = False
        chkBlackAura.Checked = False
        chkWhiteAura.Checked = False
        chkQuick.Checked = False
        chkRainbow.Checked = False

        chkOrganizedMind.Checked = False
        chkDisciplined.Checked = False
        chkThinkingCap.Checked = False
        chkMentats.Checked = False
        chkLearningChip.Checked = False
        chkCyberBrain.Checked = False
        chkPennyPincher.Checked = False
        chkFrugality.Checked = False
        chkMasterMiser.Checked = False
        chkStockOptions.Checked = False
        chkShortSeller.Checked = False
        chkGoldenHandshake.Checked = False
        chkStoism.Checked = False
        chkMeditation.Checked = False
        chkFreedSpirit.Checked = False
        chkNirvana.Checked = False
        chkDaemon.Checked = False
        chkAttunedGrace.Checked = False
        chkFreeDust.Checked = False
        chkAttunedKnowledge.Checked = False
        chkGoldenCompasses.Checked = False
        chkParadiseLost.Checked = False

        chkTagFlagging1.Checked = False
        chkTagFlagging2.Checked = False
        chkTagFlagging3.Checked = False
        chkTagFlagging4.Checked = False
        chkPageEn1.Checked = False
        chkPageEn2.Checked = False
        chkPageEn3.Checked = False
        chkPageEn4.Checked = False
        chkPageEn5.Checked = False
        chkPageEn6.Checked = False
        chkPageEn7.Checked = False
        chkInnateA1.Checked = False
        chkInnateA2.Checked = False
        chkInnateA3.Checked = False
        chkInnateA4.Checked = False
        chkInnateA5.Checked = False
        chkCrystarium1.Checked = False
        chkCrystarium2.Checked = False
        chkCrystarium3.Checked = False
        ' Zeroed explicitly after the unchecks, so the perk total starts from zero whatever it
        ' held before.
        intPerkCost = 0
        dblTotalRate = 0
        dblCurrent = 0
        numCurrentHath.Value = 0
        txtTotalRate.Clear()
        txtDesiredHath.Clear()
        txtNeededHath.Clear()
        txtTime.Clear()
        numSpeed1.Value = 0
        txtRate1.Clear()
        numHours1.Value = 0
        numSpeed2.Value = 0
        txtRate2.Clear()
        numHours2.Value = 0
        numSpeed3.Value = 0
        txtRate3.Clear()
        numHours3.Value = 0
        numSlots.Value = 0
        numCustom.Value = 0
        txtRateAdopt.Clear()

        ' The flag must drop before Calculate, which does nothing while the flag is True.
        blnClearSettings = False
        ' Refills the rate and result boxes from the now-zero inputs; with nothing needed, txtTime
        ' shows 0d, 0h, 0m.
        Calculate()
    End Sub
#End Region

#Region "AUTOMATIC UPDATE"
    ''' <summary>
    ''' Makes the five aura boxes act as a group in which at most one is checked. Checking one
    ''' unchecks the others, and each of those unchecks raises this handler again. Because they
    ''' arrive unchecked, they skip the block and just recalculate, so Calculate runs more than
    ''' once, but the outermost call runs last and sees the final state.
    ''' </summary>
    Private Sub chkMetallic_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGold.CheckedChanged, chkTriStar.CheckedChanged, chkQuint.CheckedChanged, chkSeptua.CheckedChanged, chkCatgirl.CheckedChanged
        'This sub makes sure only one of them can be checked at a time
        Dim check As CheckBox
        check = DirectCast(sender, CheckBox)

        If check.Checked = True Then
            If check IsNot chkGold Then chkGold.Checked = False
            If check IsNot chkTriStar Then chkTriStar.Checked = False
            If check IsNot chkQuint Then chkQuint.Checked = False
            If check IsNot chkSeptua Then chkSeptua.Checked = False
            If check IsNot chkCatgirl Then chkCatgirl.Checked = False
        End If

        'Runs calculations
        Calculate()
    End Sub

    ''' <summary>
    ''' Current hath and the custom amount change only the cost side, so the rate is left as it is
    ''' and only the stats are refreshed.
    ''' </summary>
    Private Sub numUpdateStats(ByVal sender As Object, ByVal e As System.EventArgs) Handles numCustom.ValueChanged, numCurrentHath.ValueChanged
        'Updates the hath stats
        If Not blnClearSettings Then UpdateHathStats()
    End Sub

    ''' <summary>
    ''' Speed, hours and slots change the rate, which in turn changes the time estimate, so both
    ''' steps run.
    ''' </summary>
    Private Sub numUpdateRate(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSpeed1.ValueChanged, numSpeed2.ValueChanged, numSpeed3.ValueChanged, numSlots.ValueChanged, numHours1.ValueChanged, numHours2.ValueChanged, numHours3.ValueChanged
        Calculate()
    End Sub

    ''' <summary>
    ''' Each award toggle changes the flat additions to the rate, so a full refresh runs.
    ''' </summary>
    Private Sub chkAwards_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTwin.CheckedChanged, chkDull.CheckedChanged, chkYellowCrystal.CheckedChanged, chkBlueCrystal.CheckedChanged, chkPurpleCrystal.CheckedChanged, chkSnowflakeHand.CheckedChanged, chkSnowflakePride.CheckedChanged, chkSnowflakeEsteem.CheckedChanged
        Calculate()
    End Sub

    ''' <summary>
    ''' This is the shared entry point for a full refresh, and it is skipped entirely while Clear is
    ''' running.
    ''' </summary>
    Private Sub Calculate()
        'Updates the stats
        If Not blnClearSettings Then
            ' Order matters here: UpdateHathStats reads dblTotalRate, so the rate has to be
            ' rebuilt first or the time estimate would use the previous rate.
            UpdateRate()
            UpdateHathStats()
        End If
    End Sub
#End Region

End Class
