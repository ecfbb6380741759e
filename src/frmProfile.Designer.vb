<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfile
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents chkLock As System.Windows.Forms.CheckBox
    Friend WithEvents grpProfile As System.Windows.Forms.GroupBox
    Friend WithEvents numLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLvl As System.Windows.Forms.Label
    Friend WithEvents lblDateReg As System.Windows.Forms.Label
    Friend WithEvents lblCP As System.Windows.Forms.Label
    Friend WithEvents dateRegistered As System.Windows.Forms.DateTimePicker
    Friend WithEvents numPosts As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPosts As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents profileTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabAuras As System.Windows.Forms.TabPage
    Friend WithEvents picRed As System.Windows.Forms.PictureBox
    Friend WithEvents chkYellow As System.Windows.Forms.CheckBox
    Friend WithEvents chkGreen As System.Windows.Forms.CheckBox
    Friend WithEvents picRainbow As System.Windows.Forms.PictureBox
    Friend WithEvents chkIndigo As System.Windows.Forms.CheckBox
    Friend WithEvents picWhite As System.Windows.Forms.PictureBox
    Friend WithEvents chkViolet As System.Windows.Forms.CheckBox
    Friend WithEvents picBlack As System.Windows.Forms.PictureBox
    Friend WithEvents chkBlue As System.Windows.Forms.CheckBox
    Friend WithEvents picViolet As System.Windows.Forms.PictureBox
    Friend WithEvents chkBlack As System.Windows.Forms.CheckBox
    Friend WithEvents picBlue As System.Windows.Forms.PictureBox
    Friend WithEvents chkWhite As System.Windows.Forms.CheckBox
    Friend WithEvents chkRed As System.Windows.Forms.CheckBox
    Friend WithEvents picIndigo As System.Windows.Forms.PictureBox
    Friend WithEvents chkOrange As System.Windows.Forms.CheckBox
    Friend WithEvents picGreen As System.Windows.Forms.PictureBox
    Friend WithEvents chkRainbow As System.Windows.Forms.CheckBox
    Friend WithEvents picOrange As System.Windows.Forms.PictureBox
    Friend WithEvents picYellow As System.Windows.Forms.PictureBox
    Friend WithEvents tabStars As System.Windows.Forms.TabPage
    Friend WithEvents picSilver As System.Windows.Forms.PictureBox
    Friend WithEvents picBronze As System.Windows.Forms.PictureBox
    Friend WithEvents chkSilver As System.Windows.Forms.CheckBox
    Friend WithEvents chkBronze As System.Windows.Forms.CheckBox
    Friend WithEvents chkTriStar As System.Windows.Forms.CheckBox
    Friend WithEvents picTriStar As System.Windows.Forms.PictureBox
    Friend WithEvents chkQuint As System.Windows.Forms.CheckBox
    Friend WithEvents picQuintStar As System.Windows.Forms.PictureBox
    Friend WithEvents picGold As System.Windows.Forms.PictureBox
    Friend WithEvents chkGold As System.Windows.Forms.CheckBox
    Friend WithEvents chkCatgirl As System.Windows.Forms.CheckBox
    Friend WithEvents picCatgirl As System.Windows.Forms.PictureBox
    Friend WithEvents picSeptua As System.Windows.Forms.PictureBox
    Friend WithEvents chkSeptua As System.Windows.Forms.CheckBox
    Friend WithEvents tabPerks As System.Windows.Forms.TabPage
    Friend WithEvents lblExpPerk As System.Windows.Forms.Label
    Friend WithEvents cboExpPerk As System.Windows.Forms.ComboBox
    Friend WithEvents lblCreditPerk As System.Windows.Forms.Label
    Friend WithEvents cboCreditPerk As System.Windows.Forms.ComboBox
    Friend WithEvents tabAwards As System.Windows.Forms.TabPage
    Friend WithEvents chkGoldenAt As System.Windows.Forms.CheckBox
    Friend WithEvents picGoldenAt As System.Windows.Forms.PictureBox
    Friend WithEvents picCookie As System.Windows.Forms.PictureBox
    Friend WithEvents picTwin As System.Windows.Forms.PictureBox
    Friend WithEvents picDull As System.Windows.Forms.PictureBox
    Friend WithEvents chkCookie As System.Windows.Forms.CheckBox
    Friend WithEvents chkTwin As System.Windows.Forms.CheckBox
    Friend WithEvents chkDull As System.Windows.Forms.CheckBox
    Friend WithEvents tabAbilities As System.Windows.Forms.TabPage
    Friend WithEvents numSparkofLife As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAbsorb As System.Windows.Forms.NumericUpDown
    Friend WithEvents picSparkofLife As System.Windows.Forms.PictureBox
    Friend WithEvents picAbsorb As System.Windows.Forms.PictureBox
    Friend WithEvents numExpPlus As System.Windows.Forms.NumericUpDown
    Friend WithEvents picExpPlus As System.Windows.Forms.PictureBox
    Friend WithEvents numAvgPost As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAvgPost As System.Windows.Forms.Label
    Friend WithEvents tabToplist As System.Windows.Forms.TabPage
    Friend WithEvents numCleanup As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCleanup As System.Windows.Forms.Label
    Friend WithEvents lblEHTracker As System.Windows.Forms.Label
    Friend WithEvents numEHTracker As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHath As System.Windows.Forms.Label
    Friend WithEvents lblUploader As System.Windows.Forms.Label
    Friend WithEvents lblTagging As System.Windows.Forms.Label
    Friend WithEvents lblGallery As System.Windows.Forms.Label
    Friend WithEvents numHath As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUploader As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTagging As System.Windows.Forms.NumericUpDown
    Friend WithEvents numGallery As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkPurpleCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlueCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents chkYellowCrystal As System.Windows.Forms.CheckBox
    Friend WithEvents picPurpleCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picBlueCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents picYellowCrystal As System.Windows.Forms.PictureBox
    Friend WithEvents tabTraining As System.Windows.Forms.TabPage
    Friend WithEvents lblPowerTank As System.Windows.Forms.Label
    Friend WithEvents numPowerTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdeptLearner As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAdept As System.Windows.Forms.Label
    Friend WithEvents picOCBoost As System.Windows.Forms.PictureBox
    Friend WithEvents picSPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picMPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picHPTank As System.Windows.Forms.PictureBox
    Friend WithEvents numOCTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numHPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents numShadowVeil As System.Windows.Forms.NumericUpDown
    Friend WithEvents numHaste As System.Windows.Forms.NumericUpDown
    Friend WithEvents picShadowVeil As System.Windows.Forms.PictureBox
    Friend WithEvents picHaste As System.Windows.Forms.PictureBox
    Friend WithEvents numReviewer As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblReviewer As System.Windows.Forms.Label
    Friend WithEvents lblMiscPosting As System.Windows.Forms.Label
    Friend WithEvents numMiscPosting As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSnowflakeEsteem As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnowflakePride As System.Windows.Forms.CheckBox
    Friend WithEvents chkSnowflakeHand As System.Windows.Forms.CheckBox
    Friend WithEvents picSnowflakeEsteem As System.Windows.Forms.PictureBox
    Friend WithEvents picSnowflakePride As System.Windows.Forms.PictureBox
    Friend WithEvents picSnowflakeHand As System.Windows.Forms.PictureBox
    Friend WithEvents numSpiritShield As System.Windows.Forms.NumericUpDown
    Friend WithEvents picSpiritShield As System.Windows.Forms.PictureBox
End Class
