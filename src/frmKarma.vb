''' <summary>
''' A calculator form that turns positive and negative karma counts, checked auras and awards, post
''' count, level, power tank and time since registration into a karma threshold level, a multiplier,
''' a power figure and an expunge value. On load, LoadKarmaSettings fills the controls from
''' My.Settings, and Calculate runs only when the stored registration date lies more than an hour
''' after a fixed start date; otherwise fixed level 7 values are shown. Calculate picks the level
''' from the ratio and count tables, sums the checked modifiers into a multiplier, then scales a
''' base power by it and looks the floored power up in EXPUNGEPOWERMINS. Closing writes the controls
''' back to My.Settings (most of them only while mMain.mblnSaveLock is False) and stores decPower,
''' the power from the last Calculate. The seven metallic and star aura boxes allow only one to be
''' checked at a time.
''' </summary>
Public Class frmKarma

    ''' <summary>
    ''' Minimum karma counts, paired by number with the RATIOKT constants: levels 1 to 6 test
    ''' negative karma and levels 8 to 27 test positive karma. There is no level 7 entry because 7
    ''' is what Calculate falls back to when no other level qualifies.
    ''' </summary>
    Private Const MINKT1 As Integer = 10000
    Private Const MINKT2 As Integer = 5000
    Private Const MINKT3 As Integer = 2500
    Private Const MINKT4 As Integer = 1000
    Private Const MINKT5 As Integer = 500
    Private Const MINKT6 As Integer = 100
    Private Const MINKT8 As Integer = 100
    Private Const MINKT9 As Integer = 500
    Private Const MINKT10 As Integer = 1000
    Private Const MINKT11 As Integer = 2500
    Private Const MINKT12 As Integer = 5000
    Private Const MINKT13 As Integer = 10000
    Private Const MINKT14 As Integer = 25000
    Private Const MINKT15 As Integer = 50000
    Private Const MINKT16 As Integer = 75000
    Private Const MINKT17 As Integer = 100000
    Private Const MINKT18 As Integer = 150000
    Private Const MINKT19 As Integer = 200000
    Private Const MINKT20 As Integer = 300000
    Private Const MINKT21 As Integer = 500000
    Private Const MINKT22 As Integer = 800000
    Private Const MINKT23 As Integer = 1300000
    Private Const MINKT24 As Integer = 2000000
    Private Const MINKT25 As Integer = 4000000
    Private Const MINKT26 As Integer = 7000000
    Private Const MINKT27 As Integer = 10000000

    ''' <summary>
    ''' Ratio bounds for each level. Levels 1 to 6 are negative and are met when the ratio is at or
    ''' below them; levels 8 to 27 are positive and are met when the ratio is at or above them.
    ''' Together they leave a neutral band from -2 to 2 that always gives level 7.
    ''' </summary>
    Private Const RATIOKT1 As Double = -7
    Private Const RATIOKT2 As Double = -6
    Private Const RATIOKT3 As Double = -5
    Private Const RATIOKT4 As Double = -4
    Private Const RATIOKT5 As Double = -3
    Private Const RATIOKT6 As Double = -2
    Private Const RATIOKT8 As Double = 2
    Private Const RATIOKT9 As Double = 3
    Private Const RATIOKT10 As Double = 4
    Private Const RATIOKT11 As Double = 5
    Private Const RATIOKT12 As Double = 6
    Private Const RATIOKT13 As Double = 7
    Private Const RATIOKT14 As Double = 8
    Private Const RATIOKT15 As Double = 9
    Private Const RATIOKT16 As Double = 10
    Private Const RATIOKT17 As Double = 15
    Private Const RATIOKT18 As Double = 20
    Private Const RATIOKT19 As Double = 25
    Private Const RATIOKT20 As Double = 30
    Private Const RATIOKT21 As Double = 35
    Private Const RATIOKT22 As Double = 40
    Private Const RATIOKT23 As Double = 45
    Private Const RATIOKT24 As Double = 50
    Private Const RATIOKT25 As Double = 55
    Private Const RATIOKT26 As Double = 60
    Private Const RATIOKT27 As Double = 75


    ''' <summary>
    ''' Ascending power floors with 36 entries, upper bound 35. The expunge value is the index of
    ''' the last entry that is not above the whole power. For example, power 50 first falls below 61
    ''' at index 10, which gives 9. Power 8532 or more runs past the end and gives 35. The loop in
    ''' Calculate depends on these values staying ascending.
    ''' </summary>
    Dim EXPUNGEPOWERMINS() As Integer = {0, 1, 3, 5, 7, 11, 16, 23, 33, 45, 61, 79, 102, 129, 160, 195, 236, 281, 330, 385, 445, 509, 578, 652, 730, 813, 899, 1046, 1360, 1768, 2298, 2988, 3884, 5049, 6563, 8532}
    ''' <summary>
    ''' Whole power from the most recent Calculate. It stays 0 if Calculate never ran, which is why
    ''' FormClosing saves it only when it is 1 or more.
    ''' </summary>
    Dim decPower As Decimal

    Private Sub frmKarma_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.icon_EHCalc_small
        ' Restores the window position saved by FormClosing.
        Me.Location = My.Settings.karmaToolPosition

        'Tooltips
        ToolTips.SetToolTip(picRed, My.Resources.DESCRIPTION_REDAURA)
        ToolTips.SetToolTip(picOrange, My.Resources.DESCRIPTION_ORANGEAURA)
        ToolTips.SetToolTip(picYellow, My.Resources.DESCRIPTION_YELLOWAURA)
        ToolTips.SetToolTip(picGreen, My.Resources.DESCRIPTION_GREENAURA)
        ToolTips.SetToolTip(picBlue, My.Resources.DESCRIPTION_BLUEAURA)
        ToolTips.SetToolTip(picIndigo, My.Resources.DESCRIPTION_INDIGOAURA)
        ToolTips.SetToolTip(picViolet, My.Resources.DESCRIPTION_VIOLETAURA)
        ToolTips.SetToolTip(picBlack, My.Resources.DESCRIPTION_BLACKAURA)
        ToolTips.SetToolTip(picWhite, My.Resources.DESCRIPTION_WHITEAURA)
        ToolTips.SetToolTip(picRainbow, My.Resources.DESCRIPTION_RAINBOWAURA)
        ToolTips.SetToolTip(picBronze, My.Resources.DESCRIPTION_BRONZEAURA)
        ToolTips.SetToolTip(picSilver, My.Resources.DESCRIPTION_SILVERAURA)
        ToolTips.SetToolTip(picGold, My.Resources.DESCRIPTION_GOLDAURA)
        ToolTips.SetToolTip(picTriStar, My.Resources.DESCRIPTION_TRISTARAURA)
        ToolTips.SetToolTip(picQuintStar, My.Resources.DESCRIPTION_QUINTSTARAURA)
        ToolTips.SetToolTip(picSeptua, My.Resources.DESCRIPTION_SEPTUASTAR)
        ToolTips.SetToolTip(picCatgirl, My.Resources.DESCRIPTION_CATGIRL)
        ToolTips.SetToolTip(picCookie, My.Resources.DESCRIPTION_COOKIE)
        ToolTips.SetToolTip(picTwin, My.Resources.DESCRIPTION_TWIN)
        ToolTips.SetToolTip(picDull, My.Resources.DESCRIPTION_DULL)
        ToolTips.SetToolTip(picGoldenAt, My.Resources.DESCRIPTION_GOLDENAT)
        ToolTips.SetToolTip(picYellowCrystal, My.Resources.DESCRIPTION_YELLOWCRYSTAL)
        ToolTips.SetToolTip(picBlueCrystal, My.Resources.DESCRIPTION_BLUECRYSTAL)
        ToolTips.SetToolTip(picPurpleCrystal, My.Resources.DESCRIPTION_PURPLECRYSTAL)

        ' The controls must be filled from settings before Calculate reads them below.
        LoadKarmaSettings()
        ' A registration date less than an hour after this start date, or before it, is treated as
        ' not yet entered. In that case Calculate is skipped and neutral defaults are shown
        ' instead.
        Dim dateTrackingStart As DateTime = DateTime.Parse("1/1/2007") 'Date Tracking reg...
        Dim timeDiff As TimeSpan = My.Settings.dateReg.Subtract(dateTrackingStart)

        If timeDiff.TotalHours > 1 Then
            Calculate()
        Else
            ' Neutral display: level 7 with multiplier 1.0, and the date picker reset to now. No
            ' power or expunge value is produced on this path.
            picKarmaBar.Image = My.Resources.karma_lv_7
            lblKtName.Text = My.Resources.KT7
            txtKt.Text = "7"
            txtMultiplier.Text = "1.0"
            dateToday.Value = Now
        End If
    End Sub

    Private Sub frmKarma_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The position is saved before the lock test, so it is kept even when the rest is locked.
        My.Settings.karmaToolPosition = Me.Location
        ' While mMain.mblnSaveLock is True, the auras, stars, awards, posts, Henjutsu and Power
        ' Tank are not written. Karma and the form position are always saved, power when it is 1
        ' or more.
        If mMain.mblnSaveLock = False Then
            My.Settings.redAuraChecked = chkRed.Checked
            My.Settings.orangeAuraChecked = chkOrange.Checked
            My.Settings.yellowAuraChecked = chkYellow.Checked
            My.Settings.greenAuraChecked = chkGreen.Checked
            My.Settings.blueAuraChecked = chkBlue.Checked
            My.Settings.indigoAuraChecked = chkIndigo.Checked
            My.Settings.violetAuraChecked = chkViolet.Checked
            My.Settings.blackAuraChecked = chkBlack.Checked
            My.Settings.whiteAuraChecked = chkWhite.Checked
            My.Settings.rainbowAuraChecked = chkRainbow.Checked
            My.Settings.bronzeAuraChecked = chkBronze.Checked
            My.Settings.silverAuraChecked = chkSilver.Checked
            My.Settings.goldAuraChecked = chkGold.Checked
            My.Settings.triAuraChecked = chkTriStar.Checked
            My.Settings.quintAuraChecked = chkQuint.Checked
            My.Settings.septuaAuraChecked = chkSeptua.Checked
            My.Settings.catgirlAuraChecked = chkCatgirl.Checked

            My.Settings.postCount = numPosts.Value
            My.Settings.henjutsuLevel = numLevel.Value

            My.Settings.awardCookie = chkCookie.Checked
            My.Settings.awardTwin = chkTwin.Checked
            My.Settings.awardDull = chkDull.Checked
            My.Settings.awardGoldenAt = chkGoldenAt.Checked
            My.Settings.awardYellowCrystal = chkYellowCrystal.Checked
            My.Settings.awardBlueCrystal = chkBlueCrystal.Checked
            My.Settings.awardPurpleCrystal = chkPurpleCrystal.Checked
            My.Settings.powerTank = numPTank.Value
        End If
        ' The karma counts are written whether or not the save lock is set.
        My.Settings.negKarma = numNeg.Value
        My.Settings.posKarma = numPos.Value

        'Store Power for Event Horizon tool
        If decPower >= 1 Then My.Settings.numPower = decPower
        ' Hands focus back to the main window once this form closes.
        mMain.frmMainInstance.Focus()

    End Sub

    ''' <summary>
    ''' Copies the saved values into the controls; it is used at load and again after the profile
    ''' dialog. Assigning Checked raises chkMetallic_CheckedChanged, so if several metallic boxes
    ''' were saved as checked, the one assigned last stays checked and clears the others. Assigning
    ''' a NumericUpDown Value outside its Minimum or Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub LoadKarmaSettings()

        chkRed.Checked = My.Settings.redAuraChecked
        chkOrange.Checked = My.Settings.orangeAuraChecked
        chkYellow.Checked = My.Settings.yellowAuraChecked
        chkGreen.Checked = My.Settings.greenAuraChecked
        chkBlue.Checked = My.Settings.blueAuraChecked
        chkIndigo.Checked = My.Settings.indigoAuraChecked
        chkViolet.Checked = My.Settings.violetAuraChecked
        chkBlack.Checked = My.Settings.blackAuraChecked
        chkWhite.Checked = My.Settings.whiteAuraChecked
        chkRainbow.Checked = My.Settings.rainbowAuraChecked
        chkBronze.Checked = My.Settings.bronzeAuraChecked
        chkSilver.Checked = My.Settings.silverAuraChecked
        chkGold.Checked = My.Settings.goldAuraChecked
        chkTriStar.Checked = My.Settings.triAuraChecked
        chkQuint.Checked = My.Settings.quintAuraChecked
        chkSeptua.Checked = My.Settings.septuaAuraChecked
        chkCatgirl.Checked = My.Settings.catgirlAuraChecked

        chkCookie.Checked = My.Settings.awardCookie
        chkTwin.Checked = My.Settings.awardTwin
        chkDull.Checked = My.Settings.awardDull
        chkGoldenAt.Checked = My.Settings.awardGoldenAt
        chkYellowCrystal.Checked = My.Settings.awardYellowCrystal
        chkBlueCrystal.Checked = My.Settings.awardBlueCrystal
        chkPurpleCrystal.Checked = My.Settings.awardPurpleCrystal


        numNeg.Value = My.Settings.negKarma
        numPos.Value = My.Settings.posKarma

        numPTank.Value = My.Settings.powerTank
        numPosts.Value = My.Settings.postCount
        numLevel.Value = My.Settings.henjutsuLevel
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the seven metallic and star auras mutually exclusive. Checking one unchecks the other
    ''' six. Each uncheck raises this handler again with Checked False, which does nothing, so the
    ''' events do not cascade.
    ''' </summary>
    Private Sub chkMetallic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSilver.CheckedChanged, chkBronze.CheckedChanged, chkTriStar.CheckedChanged, chkQuint.CheckedChanged, chkGold.CheckedChanged, chkSeptua.CheckedChanged, chkCatgirl.CheckedChanged
        Dim thisFieldChecked As CheckBox
        thisFieldChecked = CType(sender, CheckBox)
        If thisFieldChecked.Checked = True Then
            If Not thisFieldChecked Is chkBronze Then chkBronze.Checked = False
            If Not thisFieldChecked Is chkSilver Then chkSilver.Checked = False
            If Not thisFieldChecked Is chkGold Then chkGold.Checked = False
            If Not thisFieldChecked Is chkTriStar Then chkTriStar.Checked = False
            If Not thisFieldChecked Is chkQuint Then chkQuint.Checked = False
            If Not thisFieldChecked Is chkSeptua Then chkSeptua.Checked = False
            If Not thisFieldChecked Is chkCatgirl Then chkCatgirl.Checked = False
        End If
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Calculate()
    End Sub

    ''' <summary>
    ''' Reads all inputs, validates them and computes every result shown on the form. It exits
    ''' early, leaving earlier results on screen, when a karma count is below 1 or the chosen date
    ''' is before registration.
    ''' </summary>
    Private Sub Calculate()
        '+-------------------------------------------------------------------------------+
        '    STEP ONE: Initialization and Variable Declaration
        '+-------------------------------------------------------------------------------+

        Dim negativeKarma As Integer = numNeg.Value
        Dim positiveKarma As Integer = numPos.Value
        Dim numberOfPosts As Integer = numPosts.Value
        Dim henjutsuLevel As Integer = numLevel.Value
        Dim powerTankLevel As Integer = numPTank.Value

        Dim time As Integer
        Dim multiplier As Double
        Dim totalPower As Double
        Dim powerRatio As Double
        Dim kt As Integer


        'Variables needed for Pic Change
        Dim name As String
        Dim img As Image

        '+-------------------------------------------------------------------------------+
        '    STEP TWO: Data Validation
        '            This verifies that values are entered into the fields on form.
        '    If not it displays message and returns control back to user.
        '+-------------------------------------------------------------------------------+
        If negativeKarma < 1 Then
            ' The two counts are divisors in the ratio below, so a value below 1 is refused before
            ' any division happens.
            MsgBox("WTF Did you DO? Min Value for Negative was 1, how did you get it below 1?", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If positiveKarma < 1 Then
            MsgBox("WTF Did you DO? Min Value for Positive was 1, how did you get it below 1?", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' ====Adding up time calculations===
        Dim todayDateSpan As TimeSpan = dateToday.Value.Subtract(My.Settings.dateReg)
        ' Seconds between the date picked on the form and the saved registration date. This feeds
        ' the time term of the power formula.
        time = CInt(todayDateSpan.TotalSeconds)
        ' A date picked before the registration date would make the time term negative.
        If time < 0 Then
            MsgBox("You cannot be registered in the future! Please fix your date registered.", MsgBoxStyle.Critical)
            Exit Sub
        End If


        '+-------------------------------------------------------------------------------+
        '                      STEP THREE: calculate Karma Threshold.
        '+-------------------------------------------------------------------------------+
        If positiveKarma < negativeKarma Then
            ' Gives a signed ratio of the larger count to the smaller one. For example, 3000
            ' negative and 1000 positive gives -3, and 1000 positive with 250 negative gives 4.
            ' Equal counts go to the Else branch and give 1, so the result is never strictly
            ' between -1 and 1.
            powerRatio = -1 * (negativeKarma / positiveKarma)
        Else
            powerRatio = (positiveKarma / negativeKarma)
        End If

        ' The tests run from the most extreme negative level (1) upward, then from the most
        ' extreme positive level (27) downward, and the first level whose ratio and minimum count
        ' both hold wins. Example: negative 3000, positive 500 gives ratio -6. Level 2 fails on
        ' its 5000 minimum, so level 3 is chosen, since -6 <= -5 and 3000 >= 2500.
        If powerRatio <= RATIOKT1 And negativeKarma >= MINKT1 Then
            kt = 1 'Kt Level
            name = My.Resources.KT1
            img = My.Resources.karma_lv_1 'Pic
        ElseIf powerRatio <= RATIOKT2 And negativeKarma >= MINKT2 Then
            kt = 2 'Kt Level
            name = My.Resources.KT2
            img = My.Resources.karma_lv_2 'Pic
        ElseIf powerRatio <= RATIOKT3 And negativeKarma >= MINKT3 Then
            kt = 3 'Kt Level
            name = My.Resources.KT3
            img = My.Resources.karma_lv_3 'Pic
        ElseIf powerRatio <= RATIOKT4 And negativeKarma >= MINKT4 Then
            kt = 4 'Kt Level
            name = My.Resources.KT4
            img = My.Resources.karma_lv_4 'Pic
        ElseIf powerRatio <= RATIOKT5 And negativeKarma >= MINKT5 Then
            kt = 5 'Kt Level
            name = My.Resources.KT5
            img = My.Resources.karma_lv_5 'Pic
        ElseIf powerRatio <= RATIOKT6 And negativeKarma >= MINKT6 Then
            kt = 6 'Kt Level
            name = My.Resources.KT6
            img = My.Resources.karma_lv_6 'Pic
        ElseIf powerRatio >= RATIOKT27 And positiveKarma >= MINKT27 Then
            kt = 27 'Kt Level
            name = My.Resources.KT27
            img = My.Resources.karma_lv_27 'Pic
        ElseIf powerRatio >= RATIOKT26 And positiveKarma >= MINKT26 Then
            kt = 26 'Kt Level
            name = My.Resources.KT26
            img = My.Resources.karma_lv_26 'Pic
        ElseIf powerRatio >= RATIOKT25 And positiveKarma >= MINKT25 Then
            kt = 25 'Kt Level
            name = My.Resources.KT25
            img = My.Resources.karma_lv_25 'Pic
        ElseIf powerRatio >= RATIOKT24 And positiveKarma >= MINKT24 Then
            kt = 24 'Kt Level
            name = My.Resources.KT24
            img = My.Resources.karma_lv_24 'Pic
        ElseIf powerRatio >= RATIOKT23 And positiveKarma >= MINKT23 Then
            kt = 23 'Kt Level
            name = My.Resources.KT23
            img = My.Resources.karma_lv_23 'Pic
        ElseIf powerRatio >= RATIOKT22 And positiveKarma >= MINKT22 Then
            kt = 22 'Kt Level
            name = My.Resources.KT22
            img = My.Resources.karma_lv_22 'Pic
        ElseIf powerRatio >= RATIOKT21 And positiveKarma >= MINKT21 Then
            kt = 21 'Kt Level
            name = My.Resources.KT21
            img = My.Resources.karma_lv_21 'Pic
        ElseIf powerRatio >= RATIOKT20 And positiveKarma >= MINKT20 Then
            kt = 20 'Kt Level
            name = My.Resources.KT20
            img = My.Resources.karma_lv_20 'Pic
        ElseIf powerRatio >= RATIOKT19 And positiveKarma >= MINKT19 Then
            kt = 19 'Kt Level
            name = My.Resources.KT19
            img = My.Resources.karma_lv_19 'Pic
        ElseIf powerRatio >= RATIOKT18 And positiveKarma >= MINKT18 Then
            kt = 18 'Kt Level
            name = My.Resources.KT18
            img = My.Resources.karma_lv_18 'Pic
        ElseIf powerRatio >= RATIOKT17 And positiveKarma >= MINKT17 Then
            kt = 17 'Kt Level
            name = My.Resources.KT17
            img = My.Resources.karma_lv_17 'Pic
        ElseIf powerRatio >= RATIOKT16 And positiveKarma >= MINKT16 Then
            kt = 16 'Kt Level
            name = My.Resources.KT16
            img = My.Resources.karma_lv_16 'Pic
        ElseIf powerRatio >= RATIOKT15 And positiveKarma >= MINKT15 Then
            kt = 15 'Kt Level
            name = My.Resources.KT15
            img = My.Resources.karma_lv_15 'Pic
        ElseIf powerRatio >= RATIOKT14 And positiveKarma >= MINKT14 Then
            kt = 14 'Kt Level
            name = My.Resources.KT14
            img = My.Resources.karma_lv_14 'Pic
        ElseIf powerRatio >= RATIOKT13 And positiveKarma >= MINKT13 Then
            kt = 13 'Kt Level
            name = My.Resources.KT13
            img = My.Resources.karma_lv_13 'Pic
        ElseIf powerRatio >= RATIOKT12 And positiveKarma >= MINKT12 Then
            kt = 12 'Kt Level
            name = My.Resources.KT12
            img = My.Resources.karma_lv_12 'Pic
        ElseIf powerRatio >= RATIOKT11 And positiveKarma >= MINKT11 Then
            kt = 11 'Kt Level
            name = My.Resources.KT11
            img = My.Resources.karma_lv_11 'Pic
        ElseIf powerRatio >= RATIOKT10 And positiveKarma >= MINKT10 Then
            kt = 10 'Kt Level
            name = My.Resources.KT10
            img = My.Resources.karma_lv_10 'Pic
        ElseIf powerRatio >= RATIOKT9 And positiveKarma >= MINKT9 Then
            kt = 9 'Kt Level
            name = My.Resources.KT9
            img = My.Resources.karma_lv_9 'Pic
        ElseIf powerRatio >= RATIOKT8 And positiveKarma >= MINKT8 Then
            kt = 8 'Kt Level
            name = My.Resources.KT8
            img = My.Resources.karma_lv_8 'Pic
        Else
            ' Reached when the ratio is in the -2 to 2 band, or when the ratio qualifies but the
            ' count is below that level's minimum.
            kt = 7 'Kt Level
            name = My.Resources.KT7
            img = My.Resources.karma_lv_7 'Pic
        End If
        '+-------------------------------------------------------------------------------+
        '                      STEP FOUR: calculate Multipliers
        '+-------------------------------------------------------------------------------+

        'Configure color multiplier.  if new formula seen like this would alter.
        Dim clrMultiplier As Double = 1
        If chkRed.Checked Then
            clrMultiplier += PMOD_REDAURA
        End If
        If chkOrange.Checked Then
            clrMultiplier += PMOD_ORANGEAURA
        End If
        If chkYellow.Checked Then
            clrMultiplier += PMOD_YELLOWAURA
        End If
        If chkGreen.Checked Then
            clrMultiplier += PMOD_GREENAURA
        End If
        If chkBlue.Checked Then
            clrMultiplier += PMOD_BLUEAURA
        End If
        If chkIndigo.Checked Then
            clrMultiplier += PMOD_INDIGOAURA
        End If
        If chkViolet.Checked Then
            clrMultiplier += PMOD_VIOLETAURA
        End If
        If chkBlack.Checked Then
            clrMultiplier += PMOD_BLACKAURA
        End If
        If chkWhite.Checked Then
            clrMultiplier += PMOD_WHITEAURA
        End If
        If chkRainbow.Checked Then
            clrMultiplier += PMOD_RAINBOWAURA
        End If
        If chkBronze.Checked Then
            clrMultiplier += PMOD_BRONZEAURA
        End If
        If chkSilver.Checked Then
            clrMultiplier += PMOD_SILVERAURA
        End If
        If chkGold.Checked Then
            clrMultiplier += PMOD_GOLDAURA
        End If
        If chkTriStar.Checked Then
            clrMultiplier += PMOD_TRIAURA
        End If
        If chkSeptua.Checked Then
            clrMultiplier += PMOD_SEPTUAAURA
        End If
        If chkCatgirl.Checked Then
            clrMultiplier += PMOD_CATGIRLAURA
        End If
        If chkQuint.Checked Then
            clrMultiplier += PMOD_QUINTAURA
        End If


        If chkCookie.Checked Then
            clrMultiplier += PMOD_COOKIE
        End If
        If chkTwin.Checked Then
            clrMultiplier += PMOD_TWIN
        End If
        If chkDull.Checked Then
            clrMultiplier += PMOD_DULL
        End If
        If chkYellowCrystal.Checked Then
            clrMultiplier += PMOD_YELLOWCRYSTAL
        End If
        If chkBlueCrystal.Checked Then
            clrMultiplier += PMOD_BLUECRYSTAL
        End If
        If chkPurpleCrystal.Checked Then
            clrMultiplier += PMOD_PURPLECRYSTAL
        End If

        ' (kt - 1) / 6 is 0 at level 1, 1 at level 7 and 2 at level 13, so level 1 always gives
        ' zero power. With no boxes checked at level 7, the multiplier is exactly 1.
        multiplier = ((kt - 1) * (1 / 6)) * clrMultiplier
        ' Base 1 plus a term for each input, all scaled by the multiplier. Example at level 7 with
        ' no boxes checked: 6307200 seconds adds 2, 1000 posts add 2, level 3 adds 1 and a tank of
        ' 0 adds nothing, so (1 + 2 + 2 + 1) × 1 gives 6.
        totalPower = ((1 _
                        + (time / 3153600) _
                        + (numberOfPosts / 500) _
                        + (henjutsuLevel / 3) _
                        + (powerTankLevel / 2)) _
                     ) * multiplier
        ' Two decimals are kept for the tooltips. The text box shows only the floor taken below.
        totalPower = Math.Round(totalPower, 2)

        '+-------------------------------------------------------------------------------+
        '                               Display return data
        '+-------------------------------------------------------------------------------+

        Dim totalPowerInt As Integer = Math.Floor(totalPower)
        If totalPower < 1 Then totalPower = 1
        decPower = totalPowerInt

        'Let's get the expunge
        Dim tempExpungePower As Integer = 0
        Dim index As Integer = 0
        ' Walks the table until it finds the first floor above the power, then steps back one
        ' index. Power 0 stops at index 1 and gives 0; power 45 stops at 61 (index 10) and gives
        ' 9.
        Do
            If totalPowerInt < EXPUNGEPOWERMINS(index) Then
                tempExpungePower = index - 1
                Exit Do
            Else
                index += 1
                ' Running past index 35 means the power meets the highest floor, so the result is
                ' capped at 35.
                If index > EXPUNGEPOWERMINS.GetUpperBound(0) Then
                    tempExpungePower = index - 1
                    Exit Do
                End If
            End If
        Loop

        txtPower.Text = totalPowerInt.ToString
        ' Both tooltips show the two-decimal value, which is clamped to at least 1.00.
        ToolTips.SetToolTip(txtPower, totalPower.ToString("0.00"))
        ToolTips.SetToolTip(lblPowerTotal, totalPower.ToString("0.00"))
        lblKtName.Text = name
        txtKt.Text = kt
        picKarmaBar.Image = img
        ' The rounded Double is implicitly converted to text.
        txtMultiplier.Text = Math.Round(multiplier, 3)
        ' Shows one decimal, with the three-decimal ratio in the tooltip. The ratio's magnitude is
        ' always at least 1, so the "#" part never comes out empty.
        txtPNRatio.Text = powerRatio.ToString("#.0")
        ToolTips.SetToolTip(txtPNRatio, Math.Round(powerRatio, 3))
        ' Days since registration, counted to the date picked on the form rather than to the
        ' current date.
        txtDays.Text = todayDateSpan.TotalDays.ToString("#.#")
        txtExpungePower.Text = CStr(tempExpungePower)

    End Sub

    'Let's highlight the text if you click on the number field.
    Private Sub highlight(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPTank.Enter, numLevel.Enter, numPosts.Enter, numPos.Enter, numNeg.Enter
        ' Shared by all five number fields; the sender tells which one was entered.
        Dim thisnumField As NumericUpDown
        thisnumField = CType(sender, NumericUpDown)
        ' Selects up to the first seven characters of the field's text, so typing replaces the
        ' current value instead of adding to it.
        thisnumField.Select(0, 7)
    End Sub

    ''' <summary>
    ''' Shows the profile dialog modally and disposes it once it returns.
    ''' </summary>
    Private Sub btnProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProfile.Click
        'Call up a form here for registered date.
        Dim prof As New frmProfile
        prof.ShowDialog()
        prof.Dispose()
        prof = Nothing

        ' Reloads the settings so values saved by the dialog appear here. Calculate is not rerun,
        ' so the results stay as they were until Calculate is pressed.
        LoadKarmaSettings()
    End Sub
End Class
