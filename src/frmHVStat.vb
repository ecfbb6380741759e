Imports System.Math

''' <summary>
''' Handles the interface for calculating a character's primary and derived attributes.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHVStat
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field below can be bound to handlers through a Handles clause naming it.
    ''' Assigning a different control to such a field detaches those handlers from the old instance
    ''' and attaches them to the new one. Friend access means any code in the same assembly can
    ''' reach these controls.
    ''' </summary>
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents tcOutput As System.Windows.Forms.TabControl
    Friend WithEvents tabDerived As System.Windows.Forms.TabPage
    Friend WithEvents lblOvercharge As System.Windows.Forms.Label
    Friend WithEvents lblSpiritRegen As System.Windows.Forms.Label
    Friend WithEvents lblMagicRegen As System.Windows.Forms.Label
    Friend WithEvents lblHealthRegen As System.Windows.Forms.Label
    Friend WithEvents lblBarrierRating As System.Windows.Forms.Label
    Friend WithEvents lblShieldRating As System.Windows.Forms.Label
    Friend WithEvents lblMagicHitChance As System.Windows.Forms.Label
    Friend WithEvents lblMagicCritChance As System.Windows.Forms.Label
    Friend WithEvents lblActionSpeed As System.Windows.Forms.Label
    Friend WithEvents lblSpiritPoints As System.Windows.Forms.Label
    Friend WithEvents lblMagicPoints As System.Windows.Forms.Label
    Friend WithEvents lblHealthPoints As System.Windows.Forms.Label
    Friend WithEvents lblMagicRating As System.Windows.Forms.Label
    Friend WithEvents lblAttackRating As System.Windows.Forms.Label
    Friend WithEvents lblAttackCritChance As System.Windows.Forms.Label
    Friend WithEvents lblAttackHitChance As System.Windows.Forms.Label
    Friend WithEvents lblOverchargeTitle As System.Windows.Forms.Label
    Friend WithEvents lblSpiritRegenTitle As System.Windows.Forms.Label
    Friend WithEvents lblMagicRegenTitle As System.Windows.Forms.Label
    Friend WithEvents lblHealthRegenTitle As System.Windows.Forms.Label
    Friend WithEvents lblBarrierRatingTitle As System.Windows.Forms.Label
    Friend WithEvents lblShieldRatingTitle As System.Windows.Forms.Label
    Friend WithEvents lblMagicCritChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblMagicHitChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblActionSpeedTitle As System.Windows.Forms.Label
    Friend WithEvents lblSpiritPointsTitle As System.Windows.Forms.Label
    Friend WithEvents lblMagicPointsTitle As System.Windows.Forms.Label
    Friend WithEvents lblHealthPointsTitle As System.Windows.Forms.Label
    Friend WithEvents lblMagicRatingTitle As System.Windows.Forms.Label
    Friend WithEvents lblAttackRatingTitle As System.Windows.Forms.Label
    Friend WithEvents lblAttackCritChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblAttackHitChanceTitle As System.Windows.Forms.Label
    Friend WithEvents tabHealth As System.Windows.Forms.TabPage
    Friend WithEvents lblGodlyHPPotion As System.Windows.Forms.Label
    Friend WithEvents lblElixirHP As System.Windows.Forms.Label
    Friend WithEvents lblSuperiorHPPotion As System.Windows.Forms.Label
    Friend WithEvents lblGreaterHPPotion As System.Windows.Forms.Label
    Friend WithEvents lblAverageHPPotion As System.Windows.Forms.Label
    Friend WithEvents lblElixirHPTitle As System.Windows.Forms.Label
    Friend WithEvents lblGodlyHPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblSuperiorHPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblGreaterHPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblAverageHPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblLesserHPPotion As System.Windows.Forms.Label
    Friend WithEvents lblLesserHPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblBaseHP As System.Windows.Forms.Label
    Friend WithEvents lblBaseHPTitle As System.Windows.Forms.Label
    Friend WithEvents tabMana As System.Windows.Forms.TabPage
    Friend WithEvents lblGodlyMPPotion As System.Windows.Forms.Label
    Friend WithEvents lblElixirMP As System.Windows.Forms.Label
    Friend WithEvents lblSuperiorMPPotion As System.Windows.Forms.Label
    Friend WithEvents lblGreaterMPPotion As System.Windows.Forms.Label
    Friend WithEvents lblAverageMPPotion As System.Windows.Forms.Label
    Friend WithEvents lblElixirMPTitle As System.Windows.Forms.Label
    Friend WithEvents lblGodlyMPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblSuperiorMPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblGreaterMPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblAverageMPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblLesserMPPotion As System.Windows.Forms.Label
    Friend WithEvents lblLesserMPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents lblBaseMP As System.Windows.Forms.Label
    Friend WithEvents lblBaseMPTitle As System.Windows.Forms.Label
    Friend WithEvents tabSpirit As System.Windows.Forms.TabPage
    Friend WithEvents lblGodlySPPotion As System.Windows.Forms.Label
    Friend WithEvents lblElixirSP As System.Windows.Forms.Label
    Friend WithEvents lblSuperiorSPPotion As System.Windows.Forms.Label
    Friend WithEvents lblGreaterSPPotion As System.Windows.Forms.Label
    Friend WithEvents lblAverageSPPotion As System.Windows.Forms.Label
    Friend WithEvents lblElixirSPTitle As System.Windows.Forms.Label
    Friend WithEvents lblGodlySPPotionTitle As System.Windows.Forms.Label
    Friend WithEvents numHeavyProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHeavyProficiency As System.Windows.Forms.Label
    Friend WithEvents lblLightProficiency As System.Windows.Forms.Label
    Friend WithEvents numLightProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents numClothProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblShieldProficiency As System.Windows.Forms.Label
    Friend WithEvents lblClothProficiency As System.Windows.Forms.Label
    Friend WithEvents lblOverwhelmingStrikesChance As System.Windows.Forms.Label
    Friend WithEvents lblOverwhelmingStrikesChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblCoalescedManaChance As System.Windows.Forms.Label
    Friend WithEvents lblOffhandStrikeChance As System.Windows.Forms.Label
    Friend WithEvents lblDominoStrikeChance As System.Windows.Forms.Label
    Friend WithEvents lblCounterAttackChance As System.Windows.Forms.Label
    Friend WithEvents lblCoalescedManaChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblOffhandStrikeChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblDominoStrikeChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblCounterAttackChanceTitle As System.Windows.Forms.Label
    Friend WithEvents lblMPRegenTurnActual As System.Windows.Forms.Label
    Friend WithEvents lblMPRegenTurnActualTitle As System.Windows.Forms.Label
    Friend WithEvents chkInnateSpiritShield As System.Windows.Forms.CheckBox
    Friend WithEvents numSpiritShield As System.Windows.Forms.NumericUpDown
    Friend WithEvents picSpiritShield As System.Windows.Forms.PictureBox

#Region "Constants"
#Region "Tank, Heals & Costs"

    ''' <summary>A percentage of max HP that remains as an HP tank after losing all HP in combat</summary>
    Private Const HPTANK As Double = 0.03
    ''' <summary>A percentage of max MP that remains as an MP tank after losing all MP in combat</summary>
    Private Const MPTANK As Double = 0.03
    ''' <summary>A percentage of max SP that remains as an SP tank after losing all SP in combat</summary>
    Private Const SPTANK As Double = 0.03
    ''' <summary>A percentage of max Overcharge that remains as an Overcharge tank after losing all Overcharge in combat</summary>
    Private Const OCTANK As Double = 0.02

    ''' <summary>Percentage of MHP Gained from Second Wind (HP)</summary>
    Private Const SECONDWINDHP As Double = 0.5
    ''' <summary>Percentage of MMP Gained from Second Wind (MP)</summary>
    Private Const SECONDWINDMP As Double = 0.25
    ''' <summary>Percentage of SP Gained from Second Wind (SP)</summary>
    Private Const SECONDWINDSP As Double = 0.25

    ''' <summary>Number of spirit points consumed upon cast of Spark of Life.</summary>
    Private Const SPARKOFLIFESPCOST As Double = 0.5
    ''' <summary>The percentage of SpiritMP OC generated by White Aura used to reduce Shock</summary>
    Private Const WHITEAURAHP As Double = 0.1
    ''' <summary>The percentage of HP OC generated by a Black Aura used to reduce Chill</summary>
    Private Const BLACKAURAMP As Double = 0.1

#End Region
#Region "HP Potions"
#End Region
#Region "MP Potions"
#End Region
#Region "SP Potions"
#End Region
#Region "Gems"
    ''' <summary>The HP Amount Gained By Activating a Heart's Power (HP) Gem</summary>
    Private Const HPGEM As Double = 1
    ''' <summary>The MP Amount Gained By Activating a Mind's Power (MP) Gem</summary>
    Private Const MPGEM As Double = 0.5
    ''' <summary>The SP Amount Gained By Activating a Soul's Power (SP) Gem</summary>
    Private Const SPGEM As Double = 0.25

    'GUI Controls for Equipment Items to Display

#End Region
#Region "Innate Arcana"
    'GUI Controls for Innate Arcana
#End Region
#Region "Proficiency"

#End Region
#End Region
#Region "Variables"

    ''' <summary>
    ''' These results start at 0.0 and, as fields, keep the last computed values between
    ''' recalculations. Anything that reads them before a calculation runs sees zeros.
    ''' </summary>
    Private dblAttackHit As Double
    Private dblAttackCrit As Double
    Private dblAttackRating As Double
    Private dblMagicRating As Double
    Private dblBarrier As Double
    Private dblHealth As Double
    Private dblMagic As Double
    Private dblSpirit As Double
    Private dblAction As Double
    Private dblMagicHit As Double
    Private dblMagicCrit As Double
    Private dblShield As Double
    Private dblHealthRegen As Double
    Private dblMagicRegen As Double
    Private dblSpiritRegen As Double
    Private dblOverCharge As Double

    Private dblHPBase As Double
    Private dblMPBase As Double
    Private dblSPBase As Double

    Private dblHPBattleRegen As Double
    Private dblMPBattleRegen As Double
    Private dblSPBattleRegen As Double

    Private dblInterference As Double

    Private intInateSkills As Integer


#End Region
End Class
