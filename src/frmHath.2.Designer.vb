Partial Class frmHath
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Friend WithEvents chkInnateA2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateA1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkNirvana As System.Windows.Forms.CheckBox
    Friend WithEvents chkFreedSpirit As System.Windows.Forms.CheckBox
    Friend WithEvents chkMeditation As System.Windows.Forms.CheckBox
    Friend WithEvents chkStoism As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabPerks5 As System.Windows.Forms.TabPage
    Friend WithEvents chkAttunedKnowledge As System.Windows.Forms.CheckBox
    Friend WithEvents chkFreeDust As System.Windows.Forms.CheckBox
    Friend WithEvents chkGoldenCompasses As System.Windows.Forms.CheckBox
    Friend WithEvents chkParadiseLost As System.Windows.Forms.CheckBox
    Friend WithEvents numCustom As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCustom As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tabStars As System.Windows.Forms.TabPage
    Friend WithEvents chkCatgirl As System.Windows.Forms.CheckBox
    Friend WithEvents picCatgirl As System.Windows.Forms.PictureBox
    Friend WithEvents picSeptua As System.Windows.Forms.PictureBox
    Friend WithEvents chkSeptua As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkTriStar As System.Windows.Forms.CheckBox
    Friend WithEvents picTriStar As System.Windows.Forms.PictureBox
    Friend WithEvents chkQuint As System.Windows.Forms.CheckBox
    Friend WithEvents picQuintStar As System.Windows.Forms.PictureBox
    Friend WithEvents picGold As System.Windows.Forms.PictureBox
    Friend WithEvents chkGold As System.Windows.Forms.CheckBox
    Friend WithEvents tabAwards As System.Windows.Forms.TabPage
    Friend WithEvents lblAwardDescription As System.Windows.Forms.Label
    Friend WithEvents picTwin As System.Windows.Forms.PictureBox
    Friend WithEvents picDull As System.Windows.Forms.PictureBox
    Friend WithEvents chkTwin As System.Windows.Forms.CheckBox
    Friend WithEvents chkDull As System.Windows.Forms.CheckBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpAdopt As System.Windows.Forms.GroupBox
    Friend WithEvents txtRateAdopt As System.Windows.Forms.TextBox
    Friend WithEvents numSlots As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRateAdopt As System.Windows.Forms.Label
    Friend WithEvents lblNumSlots As System.Windows.Forms.Label
    Friend WithEvents grpServer2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHours2 As System.Windows.Forms.Label
    Friend WithEvents numHours2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRate2 As System.Windows.Forms.TextBox
    Friend WithEvents numSpeed2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRate2 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed2 As System.Windows.Forms.Label
    Friend WithEvents grpServer3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHours3 As System.Windows.Forms.Label
    Friend WithEvents numHours3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRate3 As System.Windows.Forms.TextBox
    Friend WithEvents numSpeed3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRate3 As System.Windows.Forms.Label
    Friend WithEvents lblSpeed3 As System.Windows.Forms.Label
    Friend WithEvents grpServer1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHours1 As System.Windows.Forms.Label
    Friend WithEvents numHours1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRate1 As System.Windows.Forms.TextBox
#End Region
End Class
