' Restores the hath calculator window to its saved state when it opens by copying each persisted
' value from My.Settings into the matching control. Perk and award check boxes, the rate and time
' text boxes, the three server rows and the slot and custom fields are each read back one to one,
' so a new setting needs its own line here before it reappears. Tooltips for the award pictures
' are attached last, from resource strings.
Partial Public Class frmHath
    Inherits System.Windows.Forms.Form

#Region "Init"
    ''' <summary>
    ''' Runs once, on the form's Load event, before the form is first shown. Values are read
    ''' straight from the settings, so whatever the settings file holds at that moment is what the
    ''' user sees.
    ''' </summary>
    Private Sub frmHath_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.icon_EHCalc_small
        ' The saved point is applied as stored, with no adjustment for the current screen layout,
        ' so the window reopens wherever it was last placed.
        Location = My.Settings.hathCalcPosition

        'Load settings
        chkMorePages.Checked = My.Settings.perkMorePages
        ' Each perk box is set from its own Boolean setting. Tiers within a group, such as the
        ' three page perks, are restored independently of one another.
        chkLotsPages.Checked = My.Settings.perkLotsPages
        chkTooManyPages.Checked = My.Settings.perkTooManyPages

        chkStrongLove.Checked = My.Settings.perkStrongLove
        chkStrongerLove.Checked = My.Settings.perkStrongerLove
        chkStrongestLove.Checked = My.Settings.perkStrongestLove

        chkAdsBeGone.Checked = My.Settings.perkAdsBeGone
        chkBigPicture.Checked = My.Settings.perkBigPicture
        chkThumbsUp.Checked = My.Settings.perkThumbsUp
        chkAllThumbs.Checked = My.Settings.perkAllThumbs

        chkBlackAura.Checked = My.Settings.perkBlackAura
        chkWhiteAura.Checked = My.Settings.perkWhiteAura
        chkQuick.Checked = My.Settings.perkQuickBrowse
        chkRainbow.Checked = My.Settings.perkRainbowAura

        chkOrganizedMind.Checked = My.Settings.perkOrganizedMind
        chkDisciplined.Checked = My.Settings.perkDisciplinedLearner
        chkThinkingCap.Checked = My.Settings.perkThinkingCap
        chkMentats.Checked = My.Settings.perkMentats
        chkLearningChip.Checked = My.Settings.perkLearningChip
        chkCyberBrain.Checked = My.Settings.perkCyberneticBrain

        chkPennyPincher.Checked = My.Settings.perkPennyPincher
        chkFrugality.Checked = My.Settings.perkFrugality
        chkMasterMiser.Checked = My.Settings.perkMasterMiser
        chkStockOptions.Checked = My.Settings.perkStockOptions
        chkShortSeller.Checked = My.Settings.perkShortSeller
        chkGoldenHandshake.Checked = My.Settings.perkGoldenHandshake

        chkStoism.Checked = My.Settings.perkStoism
        chkMeditation.Checked = My.Settings.perkMeditation
        chkFreedSpirit.Checked = My.Settings.perkFreedSpirit
        chkNirvana.Checked = My.Settings.perkNirvana
        chkDaemon.Checked = My.Settings.perkDaemon
        chkAttunedGrace.Checked = My.Settings.perkAttunedGrace

        chkFreeDust.Checked = My.Settings.perkFreeDust
        chkAttunedKnowledge.Checked = My.Settings.perkAttunedKnowledge
        chkGoldenCompasses.Checked = My.Settings.perkGoldenCompasses
        chkParadiseLost.Checked = My.Settings.perkParadiseLost

        chkTagFlagging1.Checked = My.Settings.perkTag1
        chkTagFlagging2.Checked = My.Settings.perkTag2
        chkTagFlagging3.Checked = My.Settings.perkTag3
        chkTagFlagging4.Checked = My.Settings.perkTag4

        chkPageEn1.Checked = My.Settings.perkPageEn1
        chkPageEn2.Checked = My.Settings.perkPageEn2
        chkPageEn3.Checked = My.Settings.perkPageEn3
        chkPageEn4.Checked = My.Settings.perkPageEn4
        chkPageEn5.Checked = My.Settings.perkPageEn5
        chkPageEn6.Checked = My.Settings.perkPageEn6
        chkPageEn7.Checked = My.Settings.perkPageEn7

        chkInnateA1.Checked = My.Settings.perkInnateA1
        chkInnateA2.Checked = My.Settings.perkInnateA2
        chkInnateA3.Checked = My.Settings.perkInnateA3
        chkInnateA4.Checked = My.Settings.perkInnateA4
        chkInnateA5.Checked = My.Settings.perkInnateA5

        chkCrystarium1.Checked = My.Settings.perkCrystarium1
        chkCrystarium2.Checked = My.Settings.perkCrystarium2
        chkCrystarium3.Checked = My.Settings.perkCrystarium3

        'Load right side of form
        numCurrentHath.Value = My.Settings.currentHath
        ' Derived results such as total rate, needed hath and time are restored as saved text
        ' rather than recalculated. They show the last computed values until something refreshes
        ' them.
        txtTotalRate.Text = My.Settings.totalHathRate
        txtDesiredHath.Text = My.Settings.desiredHath
        txtNeededHath.Text = My.Settings.neededhath
        txtTime.Text = My.Settings.hathTime

        'Load servers
        numSpeed1.Value = My.Settings.hServer1Speed
        txtRate1.Text = My.Settings.hServer1Rate
        ' Speed and hours go into NumericUpDown controls, which throw ArgumentOutOfRangeException
        ' if a stored value lies outside the control's Minimum and Maximum. The rate between them
        ' is plain text and has no such limit.
        numHours1.Value = My.Settings.hServer1Hours

        numSpeed2.Value = My.Settings.hServer2Speed
        txtRate2.Text = My.Settings.hServer2Rate
        numHours2.Value = My.Settings.hServer2Hours

        ' Servers 2 and 3 follow the same speed, rate and hours pattern, each with its own three
        ' settings.
        numSpeed3.Value = My.Settings.hServer3Speed
        txtRate3.Text = My.Settings.hServer3Rate
        numHours3.Value = My.Settings.hServer3Hours

        numSlots.Value = My.Settings.hathSlots
        ' The slot count and its adoption rate are restored together. numSlots and numCustom are
        ' numeric, so they are subject to the same range limit as the server fields.
        txtRateAdopt.Text = My.Settings.hathSlotsRate
        numCustom.Value = My.Settings.customPerk

        'Load hath awards
        chkGold.Checked = My.Settings.goldAuraChecked
        ' Award settings use two naming schemes: the aura entries end in Checked, while the rest
        ' start with award. Keys must be matched one by one rather than by pattern.
        chkTriStar.Checked = My.Settings.triAuraChecked
        chkQuint.Checked = My.Settings.quintAuraChecked
        chkSeptua.Checked = My.Settings.septuaAuraChecked
        chkCatgirl.Checked = My.Settings.catgirlAuraChecked
        chkTwin.Checked = My.Settings.awardTwin
        chkDull.Checked = My.Settings.awardDull
        chkYellowCrystal.Checked = My.Settings.awardYellowCrystal
        chkBlueCrystal.Checked = My.Settings.awardBlueCrystal
        chkPurpleCrystal.Checked = My.Settings.awardPurpleCrystal
        chkSnowflakeHand.Checked = My.Settings.awardHand
        chkSnowflakePride.Checked = My.Settings.awardPride
        chkSnowflakeEsteem.Checked = My.Settings.awardEsteem

        'Set useful tooltips for some general items
        ToolTips.SetToolTip(picGold, My.Resources.DESCRIPTION_GOLDAURA)
        ' Each tooltip is tied to a picture box rather than its check box, so hovering over the
        ' image shows the description text.
        ToolTips.SetToolTip(picTriStar, My.Resources.DESCRIPTION_TRISTARAURA)
        ToolTips.SetToolTip(picQuintStar, My.Resources.DESCRIPTION_QUINTSTARAURA)
        ToolTips.SetToolTip(picSeptua, My.Resources.DESCRIPTION_SEPTUASTAR)
        ToolTips.SetToolTip(picCatgirl, My.Resources.DESCRIPTION_CATGIRL)
        ToolTips.SetToolTip(picTwin, My.Resources.DESCRIPTION_TWIN)
        ToolTips.SetToolTip(picDull, My.Resources.DESCRIPTION_DULL)
        ToolTips.SetToolTip(picYellowCrystal, My.Resources.DESCRIPTION_YELLOWCRYSTAL)
        ToolTips.SetToolTip(picBlueCrystal, My.Resources.DESCRIPTION_BLUECRYSTAL)
        ToolTips.SetToolTip(picPurpleCrystal, My.Resources.DESCRIPTION_PURPLECRYSTAL)

        ' The snowflake awards get their tooltips the same way, giving one picture tooltip for
        ' each award check box restored above.
        ToolTips.SetToolTip(picSnowflakeHand, My.Resources.DESCRIPTION_SNOWFLAKEHAND)
        ToolTips.SetToolTip(picSnowflakePride, My.Resources.DESCRIPTION_SNOWFLAKEPRIDE)
        ToolTips.SetToolTip(picSnowflakeEsteem, My.Resources.DESCRIPTION_SNOWFLAKEESTEEM)
    End Sub

#End Region

End Class
