' A Windows Forms window that collects perk, crystal and snowflake choices through checkboxes
' spread over four tab pages, takes numeric inputs such as numCurrentHath and numSpeed1, and shows
' results in the text boxes of grpHath. Several tiers of Double constants hold fixed limits and
' rates, and three fields (dblCurrent, intPerkCost, dblTotalRate) hold running values at class
' level, so any method of the form can share them. The constructor must run InitializeComponent
' before any control is used, and Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHath
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so methods in the class can attach to its events with
    ''' a Handles clause. Each field holds Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The order of these declarations does not decide which tab page a checkbox sits on, because
    ''' that is set by parenting, not by field order.
    ''' </summary>
    Friend WithEvents tabPerks1 As System.Windows.Forms.TabPage
    Friend WithEvents chkTagFlagging2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTagFlagging3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTagFlagging1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblPerksDescription As System.Windows.Forms.Label
    Friend WithEvents chkMorePages As System.Windows.Forms.CheckBox
    Friend WithEvents chkLotsPages As System.Windows.Forms.CheckBox
    Friend WithEvents chkThumbsUp As System.Windows.Forms.CheckBox
    Friend WithEvents chkTooManyPages As System.Windows.Forms.CheckBox
    Friend WithEvents chkBigPicture As System.Windows.Forms.CheckBox
    Friend WithEvents chkStrongLove As System.Windows.Forms.CheckBox
    Friend WithEvents chkStrongerLove As System.Windows.Forms.CheckBox
    Friend WithEvents chkStrongestLove As System.Windows.Forms.CheckBox
    Friend WithEvents chkAdsBeGone As System.Windows.Forms.CheckBox
    Friend WithEvents tabPerks2 As System.Windows.Forms.TabPage
    Friend WithEvents chkPageEn7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPageEn6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPageEn5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPageEn4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPageEn3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPageEn2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPageEn1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllThumbs As System.Windows.Forms.CheckBox
    Friend WithEvents chkWhiteAura As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlackAura As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkRainbow As System.Windows.Forms.CheckBox
    Friend WithEvents chkQuick As System.Windows.Forms.CheckBox
    Friend WithEvents tabPerks3 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkStockOptions As System.Windows.Forms.CheckBox
    Friend WithEvents chkMasterMiser As System.Windows.Forms.CheckBox
    Friend WithEvents chkFrugality As System.Windows.Forms.CheckBox
    Friend WithEvents chkShortSeller As System.Windows.Forms.CheckBox
    Friend WithEvents chkGoldenHandshake As System.Windows.Forms.CheckBox
    Friend WithEvents chkCyberBrain As System.Windows.Forms.CheckBox
    Friend WithEvents chkLearningChip As System.Windows.Forms.CheckBox
    Friend WithEvents chkMentats As System.Windows.Forms.CheckBox
    Friend WithEvents chkPennyPincher As System.Windows.Forms.CheckBox
    Friend WithEvents chkThinkingCap As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisciplined As System.Windows.Forms.CheckBox
    Friend WithEvents chkOrganizedMind As System.Windows.Forms.CheckBox
    Friend WithEvents tabPerks4 As System.Windows.Forms.TabPage
    Friend WithEvents chkAttunedGrace As System.Windows.Forms.CheckBox
    Friend WithEvents chkDaemon As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateA4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateA3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' numSpeed1 is a NumericUpDown, so its Value is a Decimal and needs converting before it is
    ''' mixed with the Double constants below.
    ''' </summary>
    Friend WithEvents numSpeed1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRate1 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed1 As System.Windows.Forms.Label
    ''' <summary>
    ''' grpHath groups the current, desired and needed inputs with the rate and time outputs.
    ''' txtTime, txtTotalRate, txtNeededHath and txtDesiredHath are text boxes, so any number shown
    ''' in them must be formatted as a string.
    ''' </summary>
    Friend WithEvents grpHath As System.Windows.Forms.GroupBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents txtNeededHath As System.Windows.Forms.TextBox
    Friend WithEvents txtDesiredHath As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like numSpeed1, numCurrentHath yields a Decimal, so a conversion is needed to store it in
    ''' the Double field dblCurrent.
    ''' </summary>
    Friend WithEvents numCurrentHath As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNeeded As System.Windows.Forms.Label
    Friend WithEvents lblDesired As System.Windows.Forms.Label
    Friend WithEvents lblCurrentHath As System.Windows.Forms.Label
    ''' <summary>
    ''' Each crystal checkbox has a matching PictureBox and a matching rate constant below, and the
    ''' three follow the same yellow, blue, purple order.
    ''' </summary>
    Friend WithEvents chkPurpleCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlueCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkYellowCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents picPurpleCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picBlueCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picYellowCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents chkTagFlagging4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnowflakeEsteem As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnowflakePride As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnowflakeHand As System.Windows.Forms.CheckBox
    Friend WithEvents picSnowflakeEsteem As System.Windows.Forms.PictureBox
    Friend WithEvents picSnowflakePride As System.Windows.Forms.PictureBox
    Friend WithEvents picSnowflakeHand As System.Windows.Forms.PictureBox
    Friend WithEvents chkInnateA5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCrystarium2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCrystarium1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCrystarium3 As System.Windows.Forms.CheckBox

#Region " Private Variables "
    ''' <summary>
    ''' The limits rise strictly, from 25 through 50, 100, 250, 500 and 750 up to 1000, giving seven
    ''' boundaries in all.
    ''' </summary>
    Private Const TIER0MAX As Double = 25
    Private Const TIER1MAX As Double = 50
    Private Const TIER2MAX As Double = 100
    Private Const TIER3MAX As Double = 250
    Private Const TIER4MAX As Double = 500
    Private Const TIER5MAX As Double = 750
    Private Const TIER6MAX As Double = 1000

    ''' <summary>
    ''' SLOTRATE is an Integer while the other constants are Double. VB widens it to Double in mixed
    ''' arithmetic, so 3 * 1.5 gives 4.5 rather than a truncated value.
    ''' </summary>
    Private Const SLOTRATE As Integer = 3

    ''' <summary>
    ''' The rates rise by one per tier from 0 to 7, which makes eight rates against the seven limits
    ''' above.
    ''' </summary>
    Private Const TIER0RATE As Double = 0
    Private Const TIER1RATE As Double = 1
    Private Const TIER2RATE As Double = 2
    Private Const TIER3RATE As Double = 3
    Private Const TIER4RATE As Double = 4
    Private Const TIER5RATE As Double = 5
    Private Const TIER6RATE As Double = 6
    Private Const TIER7RATE As Double = 7

    ''' <summary>
    ''' These five rates are not evenly spaced: they run 1, 3, 5 and 7, then jump to 10.
    ''' </summary>
    Private Const GOLDRATE As Double = 1
    Private Const TRIRATE As Double = 3
    Private Const QUINTRATE As Double = 5
    Private Const SEPTUARATE As Double = 7
    Private Const CATGIRLRATE As Double = 10

    Private Const TWINRATE As Double = 2
    Private Const DULLRATE As Double = 1

    ''' <summary>
    ''' Yellow, blue and purple map to 3, 2 and 1, so the first crystal in declaration order carries
    ''' the largest rate.
    ''' </summary>
    Private Const YELLOWCRYSTALRATE As Double = 3
    Private Const BLUECRYSTALRATE As Double = 2
    Private Const PURPLECRYSTALRATE As Double = 1

    ''' <summary>
    ''' The snowflake rates follow the same descending 3, 2, 1 pattern, matched to the Hand, Pride
    ''' and Esteem checkboxes and pictures.
    ''' </summary>
    Private Const SNOWFLAKEHAND As Double = 3
    Private Const SNOWFLAKEPRIDE As Double = 2
    Private Const SNOWFLAKEESTEEM As Double = 1


    ''' <summary>
    ''' These fields start at zero and are shared by every method of the form, so a value one
    ''' handler leaves behind is seen by the next.
    ''' </summary>
    Private dblCurrent As Double = 0
    Private intPerkCost As Integer = 0
    Private dblTotalRate As Double = 0

    ''' <summary>
    ''' blnClearSettings starts False.
    ''' </summary>
    Private blnClearSettings As Boolean = False

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects such as
            ' components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
