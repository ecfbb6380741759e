Partial Class frmHVStat
    Inherits System.Windows.Forms.Form

    Friend WithEvents numHPTank As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabEquipment As System.Windows.Forms.TabPage
    Friend WithEvents picOCBoost As System.Windows.Forms.PictureBox
    Friend WithEvents picSPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picMPTank As System.Windows.Forms.PictureBox
    Friend WithEvents picHPTank As System.Windows.Forms.PictureBox
    Friend WithEvents numSparkofLife As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAbsorb As System.Windows.Forms.NumericUpDown
    Friend WithEvents picSparkofLife As System.Windows.Forms.PictureBox
    Friend WithEvents picAbsorb As System.Windows.Forms.PictureBox
    Friend WithEvents lblResist As System.Windows.Forms.Label
    Friend WithEvents lblParry As System.Windows.Forms.Label
    Friend WithEvents lblBlock As System.Windows.Forms.Label
    Friend WithEvents lblEvade As System.Windows.Forms.Label
    Friend WithEvents numResist As System.Windows.Forms.NumericUpDown
    Friend WithEvents numParry As System.Windows.Forms.NumericUpDown
    Friend WithEvents numBlock As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEvade As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAvoidanceMagical As System.Windows.Forms.Label
    Friend WithEvents lblAvoidancePhysical As System.Windows.Forms.Label
    Friend WithEvents lblAvoidanceMagicalTitle As System.Windows.Forms.Label
    Friend WithEvents lblAvoidancePhysicalTitle As System.Windows.Forms.Label
    Friend WithEvents lblGemHP As System.Windows.Forms.Label
    Friend WithEvents lblGemHPTitle As System.Windows.Forms.Label
    Friend WithEvents lblGemMP As System.Windows.Forms.Label
    Friend WithEvents lblGemMPTitle As System.Windows.Forms.Label
    Friend WithEvents lblGemSP As System.Windows.Forms.Label
    Friend WithEvents lblGemSPTitle As System.Windows.Forms.Label
    Friend WithEvents numShadowVeilAvoidance As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblShadowVeilAvoidanceTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numSnowflakeAGI As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeDEX As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeSTR As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeWIS As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeINT As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnowflakeEND As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabInnateArcana As System.Windows.Forms.TabPage
    Friend WithEvents lblInnateArcaneLvl As System.Windows.Forms.Label
    Friend WithEvents chkInnateShadowVeil As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateHaste As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateSOL As System.Windows.Forms.CheckBox
    Friend WithEvents chkInnateProtection As System.Windows.Forms.CheckBox
    Friend WithEvents numInnateAcaneLvl As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSupportiveProficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSupportiveProficiency As System.Windows.Forms.Label
    Friend WithEvents lblInnateUpkeep As System.Windows.Forms.Label
    Friend WithEvents lblInnateUpkeepTitle As System.Windows.Forms.Label
    Friend WithEvents numShadowVeil As System.Windows.Forms.NumericUpDown
    Friend WithEvents numHaste As System.Windows.Forms.NumericUpDown
    Friend WithEvents picShadowVeil As System.Windows.Forms.PictureBox
    Friend WithEvents picHaste As System.Windows.Forms.PictureBox

End Class
