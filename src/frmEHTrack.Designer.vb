<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEHTrack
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
        Me.components = New System.ComponentModel.Container()
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblCompletions = New System.Windows.Forms.Label()
        Me.numCompletions = New System.Windows.Forms.NumericUpDown()
        Me.rdoBoth = New System.Windows.Forms.RadioButton()
        Me.rdoOne = New System.Windows.Forms.RadioButton()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.lblGP = New System.Windows.Forms.Label()
        Me.lblSize = New System.Windows.Forms.Label()
        Me.txtGP = New System.Windows.Forms.TextBox()
        Me.numSize = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.numCompletions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCompletions
        '
        Me.lblCompletions.AutoSize = True
        Me.lblCompletions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompletions.Location = New System.Drawing.Point(130, 104)
        Me.lblCompletions.Name = "lblCompletions"
        Me.lblCompletions.Size = New System.Drawing.Size(75, 13)
        Me.lblCompletions.TabIndex = 12
        Me.lblCompletions.Text = "Completions"
        Me.ToolTips.SetToolTip(Me.lblCompletions, "Estimate the total COUNTED completions. See help for more details!")
        '
        'numCompletions
        '
        Me.numCompletions.Location = New System.Drawing.Point(133, 121)
        Me.numCompletions.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numCompletions.Name = "numCompletions"
        Me.numCompletions.Size = New System.Drawing.Size(79, 20)
        Me.numCompletions.TabIndex = 13
        Me.ToolTips.SetToolTip(Me.numCompletions, "Estimate the total COUNTED completions. See help for more details!")
        '
        'rdoBoth
        '
        Me.rdoBoth.AutoSize = True
        Me.rdoBoth.Location = New System.Drawing.Point(6, 42)
        Me.rdoBoth.Name = "rdoBoth"
        Me.rdoBoth.Size = New System.Drawing.Size(164, 17)
        Me.rdoBoth.TabIndex = 1
        Me.rdoBoth.Text = "Own both Gallery and Torrent"
        Me.ToolTips.SetToolTip(Me.rdoBoth, "Choose if you own both the Gallery and Torrent")
        Me.rdoBoth.UseVisualStyleBackColor = True
        '
        'rdoOne
        '
        Me.rdoOne.AutoSize = True
        Me.rdoOne.Checked = True
        Me.rdoOne.Location = New System.Drawing.Point(6, 19)
        Me.rdoOne.Name = "rdoOne"
        Me.rdoOne.Size = New System.Drawing.Size(131, 17)
        Me.rdoOne.TabIndex = 0
        Me.rdoOne.TabStop = True
        Me.rdoOne.Text = "Own Gallery or Torrent"
        Me.ToolTips.SetToolTip(Me.rdoOne, "Choose if you own only the Gallery or Torrent, but not both.")
        Me.rdoOne.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(12, 204)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(138, 204)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 16
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'lblGP
        '
        Me.lblGP.AutoSize = True
        Me.lblGP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGP.Location = New System.Drawing.Point(71, 156)
        Me.lblGP.Name = "lblGP"
        Me.lblGP.Size = New System.Drawing.Size(83, 13)
        Me.lblGP.TabIndex = 14
        Me.lblGP.Text = "Estimated GP"
        '
        'lblSize
        '
        Me.lblSize.AutoSize = True
        Me.lblSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSize.Location = New System.Drawing.Point(12, 104)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(61, 13)
        Me.lblSize.TabIndex = 10
        Me.lblSize.Text = "Size (MB)"
        '
        'txtGP
        '
        Me.txtGP.Location = New System.Drawing.Point(51, 175)
        Me.txtGP.Name = "txtGP"
        Me.txtGP.ReadOnly = True
        Me.txtGP.Size = New System.Drawing.Size(123, 20)
        Me.txtGP.TabIndex = 15
        Me.txtGP.TabStop = False
        Me.txtGP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numSize
        '
        Me.numSize.DecimalPlaces = 2
        Me.numSize.Location = New System.Drawing.Point(12, 121)
        Me.numSize.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numSize.Name = "numSize"
        Me.numSize.Size = New System.Drawing.Size(85, 20)
        Me.numSize.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoBoth)
        Me.GroupBox1.Controls.Add(Me.rdoOne)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 79)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mode"
        '
        'frmEHTrack
        '
        Me.AcceptButton = Me.btnCalc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(225, 239)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.lblGP)
        Me.Controls.Add(Me.lblCompletions)
        Me.Controls.Add(Me.lblSize)
        Me.Controls.Add(Me.txtGP)
        Me.Controls.Add(Me.numCompletions)
        Me.Controls.Add(Me.numSize)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmEHTrack"
        Me.Text = "EH Tracker Tool"
        CType(Me.numCompletions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents lblGP As System.Windows.Forms.Label
    Friend WithEvents lblCompletions As System.Windows.Forms.Label
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents txtGP As System.Windows.Forms.TextBox
    Friend WithEvents numCompletions As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoBoth As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOne As System.Windows.Forms.RadioButton
End Class
