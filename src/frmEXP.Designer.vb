<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEXP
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
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.txtPACost = New System.Windows.Forms.TextBox
		Me.numPADes = New System.Windows.Forms.NumericUpDown
		Me.lblEXPCost = New System.Windows.Forms.Label
		Me.lblDesiredLvl = New System.Windows.Forms.Label
		Me.lblCurrentLvl = New System.Windows.Forms.Label
		Me.numPACur = New System.Windows.Forms.NumericUpDown
		Me.btnClose = New System.Windows.Forms.Button
		Me.btnClear = New System.Windows.Forms.Button
		Me.GroupBox1.SuspendLayout()
		CType(Me.numPADes, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numPACur, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.txtPACost)
		Me.GroupBox1.Controls.Add(Me.numPADes)
		Me.GroupBox1.Controls.Add(Me.lblEXPCost)
		Me.GroupBox1.Controls.Add(Me.lblDesiredLvl)
		Me.GroupBox1.Controls.Add(Me.lblCurrentLvl)
		Me.GroupBox1.Controls.Add(Me.numPACur)
		Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(343, 77)
		Me.GroupBox1.TabIndex = 0
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Primary Atributes EXP"
		'
		'txtPACost
		'
		Me.txtPACost.Location = New System.Drawing.Point(177, 32)
		Me.txtPACost.Name = "txtPACost"
		Me.txtPACost.ReadOnly = True
		Me.txtPACost.Size = New System.Drawing.Size(160, 20)
		Me.txtPACost.TabIndex = 9
		Me.txtPACost.TabStop = False
		Me.txtPACost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'numPADes
		'
		Me.numPADes.Location = New System.Drawing.Point(93, 32)
		Me.numPADes.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
		Me.numPADes.Name = "numPADes"
		Me.numPADes.Size = New System.Drawing.Size(47, 20)
		Me.numPADes.TabIndex = 1
		'
		'lblEXPCost
		'
		Me.lblEXPCost.AutoSize = True
		Me.lblEXPCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEXPCost.Location = New System.Drawing.Point(174, 16)
		Me.lblEXPCost.Name = "lblEXPCost"
		Me.lblEXPCost.Size = New System.Drawing.Size(60, 13)
		Me.lblEXPCost.TabIndex = 7
		Me.lblEXPCost.Text = "EXP Cost"
		'
		'lblDesiredLvl
		'
		Me.lblDesiredLvl.AutoSize = True
		Me.lblDesiredLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDesiredLvl.Location = New System.Drawing.Point(90, 16)
		Me.lblDesiredLvl.Name = "lblDesiredLvl"
		Me.lblDesiredLvl.Size = New System.Drawing.Size(71, 13)
		Me.lblDesiredLvl.TabIndex = 6
		Me.lblDesiredLvl.Text = "Desired Lvl"
		'
		'lblCurrentLvl
		'
		Me.lblCurrentLvl.AutoSize = True
		Me.lblCurrentLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCurrentLvl.Location = New System.Drawing.Point(6, 16)
		Me.lblCurrentLvl.Name = "lblCurrentLvl"
		Me.lblCurrentLvl.Size = New System.Drawing.Size(69, 13)
		Me.lblCurrentLvl.TabIndex = 5
		Me.lblCurrentLvl.Text = "Current Lvl"
		'
		'numPACur
		'
		Me.numPACur.Location = New System.Drawing.Point(9, 32)
		Me.numPACur.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
		Me.numPACur.Name = "numPACur"
		Me.numPACur.Size = New System.Drawing.Size(47, 20)
		Me.numPACur.TabIndex = 0
		'
		'btnClose
		'
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Location = New System.Drawing.Point(280, 99)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(75, 23)
		Me.btnClose.TabIndex = 2
		Me.btnClose.Text = "Close"
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'btnClear
		'
		Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClear.Location = New System.Drawing.Point(12, 99)
		Me.btnClear.Name = "btnClear"
		Me.btnClear.Size = New System.Drawing.Size(75, 23)
		Me.btnClear.TabIndex = 1
		Me.btnClear.Text = "Clear"
		Me.btnClear.UseVisualStyleBackColor = True
		'
		'frmEXP
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(367, 134)
		Me.Controls.Add(Me.btnClear)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.GroupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.Name = "frmEXP"
		Me.ShowIcon = False
		Me.Text = "EXP Calculator"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.numPADes, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numPACur, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents numPACur As System.Windows.Forms.NumericUpDown
	Friend WithEvents lblDesiredLvl As System.Windows.Forms.Label
	Friend WithEvents lblCurrentLvl As System.Windows.Forms.Label
	Friend WithEvents numPADes As System.Windows.Forms.NumericUpDown
	Friend WithEvents lblEXPCost As System.Windows.Forms.Label
	Friend WithEvents txtPACost As System.Windows.Forms.TextBox
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents btnClear As System.Windows.Forms.Button
End Class
