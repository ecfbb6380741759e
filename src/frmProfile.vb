' Edits the user's saved profile. On load, each picture box gets a tooltip from the resources and
' every input control is filled from My.Settings, with chkLock taken from mblnSaveLock.
' SaveChanges does the reverse, copying the controls back into My.Settings and chkLock into
' mblnSaveLock. Only the Save button calls it, so Cancel, the close box and Clear leave the
' settings as they were. One shared handler keeps at most one of the seven metallic-style aura
' checkboxes ticked, and it also runs while Load assigns their values. Every close passes through
' FormClosing, which hands focus back to frmMainInstance.
Partial Public Class frmProfile
    Inherits System.Windows.Forms.Form

#Region "Form Events and Functions"
#Region "Form Load"
    ''' <summary>
    ''' Fills every control from My.Settings so the form opens showing the last saved profile;
    ''' SaveChanges writes the same settings back in the same groups.
    ''' </summary>
    Private Sub frmProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon_EHCalc_small

        'Setup the Tooltips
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

        ToolTips.SetToolTip(picSnowflakeHand, My.Resources.DESCRIPTION_SNOWFLAKEHAND)
        ToolTips.SetToolTip(picSnowflakePride, My.Resources.DESCRIPTION_SNOWFLAKEPRIDE)
        ToolTips.SetToolTip(picSnowflakeEsteem, My.Resources.DESCRIPTION_SNOWFLAKEESTEEM)

        'Setup the form values
        dateRegistered.Value = My.Settings.dateReg

        ' Assigning NumericUpDown.Value throws ArgumentOutOfRangeException when the stored number
        ' lies outside the control's Minimum..Maximum, so stored values must stay within the
        ' designer limits.
        numPosts.Value = My.Settings.postCount
        numAvgPost.Value = My.Settings.numAvgPost

        numLevel.Value = My.Settings.henjutsuLevel

        ' Assigning Checked raises CheckedChanged, so chkMetallic_CheckedChanged already runs
        ' here. The metallic boxes are set in the order bronze, silver, gold, tri, quint, septua,
        ' catgirl, and the last one stored as True wins. For example, if bronze and gold were both
        ' saved as True, setting chkGold unchecks chkBronze.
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
        chkSnowflakeHand.Checked = My.Settings.awardHand
        chkSnowflakePride.Checked = My.Settings.awardPride
        chkSnowflakeEsteem.Checked = My.Settings.awardEsteem

        ' An index beyond the combo's items throws; SaveChanges only ever stores indices from 0 to
        ' 6, or 0 after resetting an out-of-range selection.
        cboCreditPerk.SelectedIndex = My.Settings.creditPerk
        cboExpPerk.SelectedIndex = My.Settings.expPerk

        numGallery.Value = My.Settings.toplistGallery
        numUploader.Value = My.Settings.toplistUploader
        numTagging.Value = My.Settings.toplistTagging
        numHath.Value = My.Settings.toplistHath
        numEHTracker.Value = My.Settings.toplistEHTracker
        numCleanup.Value = My.Settings.toplistCleanup
        numReviewer.Value = My.Settings.toplistReviewer

        numExpPlus.Value = My.Settings.expSkills
        numAbsorb.Value = My.Settings.numAbsorb
        numSparkofLife.Value = My.Settings.numSparkofLife
        numHaste.Value = My.Settings.haste
        numShadowVeil.Value = My.Settings.shadowVeil
        numSpiritShield.Value = My.Settings.spiritShield
        numHPTank.Value = My.Settings.hptank
        numMPTank.Value = My.Settings.mptank
        numSPTank.Value = My.Settings.sptank
        numOCTank.Value = My.Settings.octank
        numPowerTank.Value = My.Settings.powerTank
        numAdeptLearner.Value = My.Settings.adeptLearner

        numMiscPosting.Value = My.Settings.miscPosting

        ' chkLock mirrors the shared mblnSaveLock flag rather than a My.Settings value.
        chkLock.Checked = mblnSaveLock
    End Sub
#End Region
    ''' <summary>
    ''' Copies each control into its matching My.Settings property. Only the Save button calls it,
    ''' and any change made to a load line needs the matching change here.
    ''' </summary>
    Private Sub SaveChanges()
        My.Settings.dateReg = dateRegistered.Value

        My.Settings.postCount = numPosts.Value
        My.Settings.numAvgPost = numAvgPost.Value

        My.Settings.henjutsuLevel = numLevel.Value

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
        My.Settings.awardCookie = chkCookie.Checked
        My.Settings.awardTwin = chkTwin.Checked
        My.Settings.awardDull = chkDull.Checked
        My.Settings.awardGoldenAt = chkGoldenAt.Checked

        My.Settings.awardYellowCrystal = chkYellowCrystal.Checked
        My.Settings.awardBlueCrystal = chkBlueCrystal.Checked
        My.Settings.awardPurpleCrystal = chkPurpleCrystal.Checked

        My.Settings.awardHand = chkSnowflakeHand.Checked
        My.Settings.awardPride = chkSnowflakePride.Checked
        My.Settings.awardEsteem = chkSnowflakeEsteem.Checked

        ' Any selection outside 0..6 is reset to 0 before it is stored. For example, with no item
        ' selected SelectedIndex is -1, the combo is set to 0 and creditPerk becomes 0. The
        ' visible combo changes as well, not only the stored value.
        Dim intCredit As Integer = cboCreditPerk.SelectedIndex
        If intCredit < 0 Or intCredit > 6 Then cboCreditPerk.SelectedIndex = 0
        My.Settings.creditPerk = cboCreditPerk.SelectedIndex

        ' The same variable is reused for the experience perk, with the same 0..6 rule and
        ' fallback to 0.
        intCredit = cboExpPerk.SelectedIndex
        If intCredit < 0 Or intCredit > 6 Then cboExpPerk.SelectedIndex = 0
        My.Settings.expPerk = cboExpPerk.SelectedIndex

        My.Settings.toplistGallery = numGallery.Value
        My.Settings.toplistUploader = numUploader.Value
        My.Settings.toplistTagging = numTagging.Value
        My.Settings.toplistHath = numHath.Value
        My.Settings.toplistEHTracker = numEHTracker.Value
        My.Settings.toplistCleanup = numCleanup.Value
        My.Settings.toplistReviewer = numReviewer.Value

        My.Settings.expSkills = numExpPlus.Value
        My.Settings.numAbsorb = numAbsorb.Value
        My.Settings.numSparkofLife = numSparkofLife.Value
        My.Settings.haste = numHaste.Value
        My.Settings.shadowVeil = numShadowVeil.Value
        My.Settings.spiritShield = numSpiritShield.Value
        My.Settings.hptank = numHPTank.Value
        My.Settings.mptank = numMPTank.Value
        My.Settings.sptank = numSPTank.Value
        My.Settings.octank = numOCTank.Value
        My.Settings.powerTank = numPowerTank.Value
        My.Settings.adeptLearner = numAdeptLearner.Value

        My.Settings.miscPosting = numMiscPosting.Value

        ' Writes the lock state back to the shared flag that Load read into chkLock.
        mblnSaveLock = chkLock.Checked
    End Sub
#Region "Close Form"
    ''' <summary>
    ''' Runs for Save, Cancel and the window's close box alike, so focus returns to the main form
    ''' whichever way this form closes.
    ''' </summary>
    Private Sub frmProfile_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMainInstance.Focus()
    End Sub
#End Region
#Region "Control Panel Link Button"
    Private Sub lblCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCP.Click
        ' Opens a fixed address through mMain.openWebBrowser; nothing on the form is read or
        ' changed.
        mMain.openWebBrowser("http://forums.e-hentai.org/index.php?act=UserCP&CODE=00")
    End Sub
#End Region
#Region "Cancel button"
    ''' <summary>
    ''' Closes without calling SaveChanges, so edits made on the form never reach My.Settings.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
#End Region
#Region "Save Button"
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Settings must be written before Close, because closing ends the form and its control
        ' values are not read again.
        SaveChanges()
        Me.Close()
    End Sub
#End Region
#Region "Highlighting on Text Box Focus"
    ''' <summary>
    ''' Only the NumericUpDown controls in this Handles list get select-on-focus; others keep the
    ''' default caret behaviour.
    ''' </summary>
    Private Sub numberUpDown_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLevel.Enter, numPosts.Enter, numSparkofLife.Enter, numAbsorb.Enter, numExpPlus.Enter, numAvgPost.Enter, numPowerTank.Enter, numAdeptLearner.Enter, numOCTank.Enter, numMPTank.Enter, numSPTank.Enter, numShadowVeil.Enter, numHaste.Enter, numReviewer.Enter
        Dim nud As NumericUpDown = DirectCast(sender, NumericUpDown)
        ' Selects from position 0 for 10 characters, which covers the whole text of typical
        ' values, so typing replaces the old number instead of adding to it.
        nud.Select(0, 10)
    End Sub
#End Region
#Region "Clear All button"
    ''' <summary>
    ''' Only resets the controls; nothing is written until Save is clicked, so Cancel after Clear
    ''' keeps the old settings.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Clear()
    End Sub
    ''' <summary>
    ''' Sets the post counts, aura boxes, several award boxes, skills, toplists and both perks to
    ''' zero, unchecked or the first item. It leaves the registration date, numLevel, chkLock and
    ''' the three snowflake award boxes as they are.
    ''' </summary>
    Private Sub Clear()
        numPosts.Value = 0
        numAvgPost.Value = 0

        ' Unchecking a metallic box still raises chkMetallic_CheckedChanged, but that handler acts
        ' only when a box becomes checked, so it does nothing here.
        chkRed.Checked = False
        chkOrange.Checked = False
        chkYellow.Checked = False
        chkBlue.Checked = False
        chkGreen.Checked = False
        chkIndigo.Checked = False
        chkViolet.Checked = False
        chkBlack.Checked = False
        chkWhite.Checked = False
        chkRainbow.Checked = False
        chkBronze.Checked = False
        chkSilver.Checked = False
        chkGold.Checked = False
        chkTriStar.Checked = False
        chkQuint.Checked = False
        chkSeptua.Checked = False
        chkCatgirl.Checked = False

        chkCookie.Checked = False
        chkTwin.Checked = False
        chkDull.Checked = False
        chkGoldenAt.Checked = False

        chkBlueCrystal.Checked = False
        chkYellowCrystal.Checked = False
        chkPurpleCrystal.Checked = False

        numExpPlus.Value = 0
        numAbsorb.Value = 0
        numSparkofLife.Value = 0
        numHaste.Value = 0
        numShadowVeil.Value = 0
        numHPTank.Value = 0
        numMPTank.Value = 0
        numSPTank.Value = 0
        numSpiritShield.Value = 0
        numOCTank.Value = 0
        numPowerTank.Value = 0
        numAdeptLearner.Value = 0
        numMiscPosting.Value = 0

        numGallery.Value = 0
        numTagging.Value = 0
        numUploader.Value = 0
        numHath.Value = 0
        numCleanup.Value = 0
        numEHTracker.Value = 0
        numReviewer.Value = 0

        ' Index 0 is the same fallback SaveChanges uses for out-of-range perk selections.
        cboCreditPerk.SelectedIndex = 0
        cboExpPerk.SelectedIndex = 0
    End Sub
#End Region
#Region "Uncheck Metallic Auras"
    ''' <summary>
    ''' Makes bronze, silver, gold, tri-star, quint-star, septua and catgirl behave like radio
    ''' buttons that can all be left unchecked. For example, with gold ticked, ticking silver runs
    ''' this for silver and unchecks gold. Gold's own CheckedChanged then fires with Checked False
    ''' and does nothing, so there is no recursion.
    ''' </summary>
    Private Sub chkMetallic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSilver.CheckedChanged, chkBronze.CheckedChanged, chkTriStar.CheckedChanged, chkQuint.CheckedChanged, chkGold.CheckedChanged, chkCatgirl.CheckedChanged, chkSeptua.CheckedChanged
        Dim chk As CheckBox = DirectCast(sender, CheckBox)

        ' Unchecking a box needs no action, and this check is also what stops the handler's own
        ' unchecks from cascading.
        If chk.Checked Then
            ' Each line skips the box that raised the event, so the user's new tick survives while
            ' all six others are cleared.
            If chk IsNot chkBronze Then chkBronze.Checked = False
            If chk IsNot chkSilver Then chkSilver.Checked = False
            If chk IsNot chkGold Then chkGold.Checked = False
            If chk IsNot chkTriStar Then chkTriStar.Checked = False
            If chk IsNot chkQuint Then chkQuint.Checked = False
            If chk IsNot chkSeptua Then chkSeptua.Checked = False
            If chk IsNot chkCatgirl Then chkCatgirl.Checked = False
        End If
    End Sub
#End Region
#End Region
End Class
