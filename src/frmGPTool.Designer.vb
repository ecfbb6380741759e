<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGPTool
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboCreditPerk = New System.Windows.Forms.ComboBox
        Me.chkFormat = New System.Windows.Forms.CheckBox
        Me.txtBonus = New System.Windows.Forms.TextBox
        Me.lblBonus = New System.Windows.Forms.Label
        Me.lblCreditPerk = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.lblGPmod = New System.Windows.Forms.Label
        Me.grpMode = New System.Windows.Forms.GroupBox
        Me.rdoBase2 = New System.Windows.Forms.RadioButton
        Me.rdoBase = New System.Windows.Forms.RadioButton
        Me.rdoCredits = New System.Windows.Forms.RadioButton
        Me.rdoGP = New System.Windows.Forms.RadioButton
        Me.txtGPrate = New System.Windows.Forms.TextBox
        Me.lblOut = New System.Windows.Forms.Label
        Me.lblInput = New System.Windows.Forms.Label
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.grpMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboCreditPerk
        '
        Me.cboCreditPerk.FormattingEnabled = True
        Me.cboCreditPerk.Items.AddRange(New Object() {"None", "Penny Pincher", "Frugality", "Master Miser", "Stock Options", "Short Seller", "Golden Handshake"})
        Me.cboCreditPerk.Location = New System.Drawing.Point(89, 176)
        Me.cboCreditPerk.Name = "cboCreditPerk"
        Me.cboCreditPerk.Size = New System.Drawing.Size(121, 21)
        Me.cboCreditPerk.TabIndex = 18
        Me.ToolTips.SetToolTip(Me.cboCreditPerk, "Your highest Credit Perk.")
        '
        'chkFormat
        '
        Me.chkFormat.AutoSize = True
        Me.chkFormat.Location = New System.Drawing.Point(118, 214)
        Me.chkFormat.Name = "chkFormat"
        Me.chkFormat.Size = New System.Drawing.Size(58, 17)
        Me.chkFormat.TabIndex = 26
        Me.chkFormat.Text = "Format"
        Me.ToolTips.SetToolTip(Me.chkFormat, "Format output with Thousand Separators")
        Me.chkFormat.UseVisualStyleBackColor = True
        '
        'txtBonus
        '
        Me.txtBonus.Location = New System.Drawing.Point(210, 147)
        Me.txtBonus.Name = "txtBonus"
        Me.txtBonus.ReadOnly = True
        Me.txtBonus.Size = New System.Drawing.Size(59, 20)
        Me.txtBonus.TabIndex = 25
        Me.txtBonus.TabStop = False
        Me.txtBonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTips.SetToolTip(Me.txtBonus, "Total Bonus Percent")
        '
        'lblBonus
        '
        Me.lblBonus.AutoSize = True
        Me.lblBonus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBonus.Location = New System.Drawing.Point(207, 130)
        Me.lblBonus.Name = "lblBonus"
        Me.lblBonus.Size = New System.Drawing.Size(75, 13)
        Me.lblBonus.TabIndex = 24
        Me.lblBonus.Text = "Total Bonus"
        Me.ToolTips.SetToolTip(Me.lblBonus, "Total Bonus Percent")
        '
        'lblCreditPerk
        '
        Me.lblCreditPerk.AutoSize = True
        Me.lblCreditPerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditPerk.Location = New System.Drawing.Point(9, 176)
        Me.lblCreditPerk.Name = "lblCreditPerk"
        Me.lblCreditPerk.Size = New System.Drawing.Size(74, 13)
        Me.lblCreditPerk.TabIndex = 16
        Me.lblCreditPerk.Text = "Credit Perk:"
        Me.ToolTips.SetToolTip(Me.lblCreditPerk, "Your highest Credit Perk.")
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(9, 214)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 28
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(210, 214)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 27
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'lblGPmod
        '
        Me.lblGPmod.AutoSize = True
        Me.lblGPmod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGPmod.Location = New System.Drawing.Point(12, 130)
        Me.lblGPmod.Name = "lblGPmod"
        Me.lblGPmod.Size = New System.Drawing.Size(55, 13)
        Me.lblGPmod.TabIndex = 22
        Me.lblGPmod.Text = "GP Rate"
        '
        'grpMode
        '
        Me.grpMode.Controls.Add(Me.rdoBase2)
        Me.grpMode.Controls.Add(Me.rdoBase)
        Me.grpMode.Controls.Add(Me.rdoCredits)
        Me.grpMode.Controls.Add(Me.rdoGP)
        Me.grpMode.Location = New System.Drawing.Point(12, 13)
        Me.grpMode.Name = "grpMode"
        Me.grpMode.Size = New System.Drawing.Size(270, 76)
        Me.grpMode.TabIndex = 15
        Me.grpMode.TabStop = False
        Me.grpMode.Text = "Mode"
        '
        'rdoBase2
        '
        Me.rdoBase2.AutoSize = True
        Me.rdoBase2.Location = New System.Drawing.Point(118, 42)
        Me.rdoBase2.Name = "rdoBase2"
        Me.rdoBase2.Size = New System.Drawing.Size(117, 17)
        Me.rdoBase2.TabIndex = 3
        Me.rdoBase2.TabStop = True
        Me.rdoBase2.Text = "Base Value Inverse"
        Me.rdoBase2.UseVisualStyleBackColor = True
        '
        'rdoBase
        '
        Me.rdoBase.AutoSize = True
        Me.rdoBase.Location = New System.Drawing.Point(6, 42)
        Me.rdoBase.Name = "rdoBase"
        Me.rdoBase.Size = New System.Drawing.Size(79, 17)
        Me.rdoBase.TabIndex = 2
        Me.rdoBase.Text = "Base Value"
        Me.rdoBase.UseVisualStyleBackColor = True
        '
        'rdoCredits
        '
        Me.rdoCredits.AutoSize = True
        Me.rdoCredits.Location = New System.Drawing.Point(118, 19)
        Me.rdoCredits.Name = "rdoCredits"
        Me.rdoCredits.Size = New System.Drawing.Size(87, 17)
        Me.rdoCredits.TabIndex = 1
        Me.rdoCredits.Text = "Credits to GP"
        Me.rdoCredits.UseVisualStyleBackColor = True
        '
        'rdoGP
        '
        Me.rdoGP.AutoSize = True
        Me.rdoGP.Checked = True
        Me.rdoGP.Location = New System.Drawing.Point(6, 19)
        Me.rdoGP.Name = "rdoGP"
        Me.rdoGP.Size = New System.Drawing.Size(87, 17)
        Me.rdoGP.TabIndex = 0
        Me.rdoGP.TabStop = True
        Me.rdoGP.Text = "GP to Credits"
        Me.rdoGP.UseVisualStyleBackColor = True
        '
        'txtGPrate
        '
        Me.txtGPrate.Location = New System.Drawing.Point(12, 147)
        Me.txtGPrate.Name = "txtGPrate"
        Me.txtGPrate.Size = New System.Drawing.Size(117, 20)
        Me.txtGPrate.TabIndex = 23
        '
        'lblOut
        '
        Me.lblOut.AutoSize = True
        Me.lblOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOut.Location = New System.Drawing.Point(151, 90)
        Me.lblOut.Name = "lblOut"
        Me.lblOut.Size = New System.Drawing.Size(46, 13)
        Me.lblOut.TabIndex = 20
        Me.lblOut.Text = "Credits"
        '
        'lblInput
        '
        Me.lblInput.AutoSize = True
        Me.lblInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput.Location = New System.Drawing.Point(12, 90)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(24, 13)
        Me.lblInput.TabIndex = 17
        Me.lblInput.Text = "GP"
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(153, 107)
        Me.txtOut.Name = "txtOut"
        Me.txtOut.ReadOnly = True
        Me.txtOut.Size = New System.Drawing.Size(129, 20)
        Me.txtOut.TabIndex = 21
        Me.txtOut.TabStop = False
        Me.txtOut.Text = "0"
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(12, 107)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(133, 20)
        Me.txtInput.TabIndex = 19
        '
        'frmGPTool
        '
        Me.AcceptButton = Me.btnCalculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(294, 251)
        Me.Controls.Add(Me.lblCreditPerk)
        Me.Controls.Add(Me.cboCreditPerk)
        Me.Controls.Add(Me.chkFormat)
        Me.Controls.Add(Me.txtBonus)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblBonus)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblGPmod)
        Me.Controls.Add(Me.grpMode)
        Me.Controls.Add(Me.txtGPrate)
        Me.Controls.Add(Me.lblOut)
        Me.Controls.Add(Me.lblInput)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.txtInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmGPTool"
        Me.Text = "Credit and GP Tool"
        Me.grpMode.ResumeLayout(False)
        Me.grpMode.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents lblCreditPerk As System.Windows.Forms.Label
    Friend WithEvents cboCreditPerk As System.Windows.Forms.ComboBox
    Friend WithEvents chkFormat As System.Windows.Forms.CheckBox
    Friend WithEvents txtBonus As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblBonus As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblGPmod As System.Windows.Forms.Label
    Friend WithEvents grpMode As System.Windows.Forms.GroupBox
    Friend WithEvents rdoBase2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBase As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCredits As System.Windows.Forms.RadioButton
    Friend WithEvents rdoGP As System.Windows.Forms.RadioButton
    Friend WithEvents txtGPrate As System.Windows.Forms.TextBox
    Friend WithEvents lblOut As System.Windows.Forms.Label
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents txtInput As System.Windows.Forms.TextBox

End Class
