<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegen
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
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.numCurrent = New System.Windows.Forms.NumericUpDown
        Me.numMax = New System.Windows.Forms.NumericUpDown
        Me.numRegen = New System.Windows.Forms.NumericUpDown
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.lblTime = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.grpPower = New System.Windows.Forms.GroupBox
        Me.progressBar = New System.Windows.Forms.ProgressBar
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.lblMax = New System.Windows.Forms.Label
        Me.lblRegenLvl = New System.Windows.Forms.Label
        CType(Me.numCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRegen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPower.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTips
        '
        Me.ToolTips.AutoPopDelay = 20000
        Me.ToolTips.InitialDelay = 500
        Me.ToolTips.ReshowDelay = 100
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(139, 110)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(128, 20)
        Me.txtTime.TabIndex = 11
        Me.txtTime.TabStop = False
        Me.ToolTips.SetToolTip(Me.txtTime, "Time Remaining for Maximum Power")
        '
        'numCurrent
        '
        Me.numCurrent.Location = New System.Drawing.Point(9, 34)
        Me.numCurrent.Maximum = New Decimal(New Integer() {90000, 0, 0, 0})
        Me.numCurrent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCurrent.Name = "numCurrent"
        Me.numCurrent.Size = New System.Drawing.Size(62, 20)
        Me.numCurrent.TabIndex = 1
        Me.ToolTips.SetToolTip(Me.numCurrent, "Your current Power")
        Me.numCurrent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numMax
        '
        Me.numMax.Location = New System.Drawing.Point(183, 34)
        Me.numMax.Maximum = New Decimal(New Integer() {90000, 0, 0, 0})
        Me.numMax.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMax.Name = "numMax"
        Me.numMax.Size = New System.Drawing.Size(62, 20)
        Me.numMax.TabIndex = 4
        Me.ToolTips.SetToolTip(Me.numMax, "Your max power")
        Me.numMax.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numRegen
        '
        Me.numRegen.Location = New System.Drawing.Point(13, 111)
        Me.numRegen.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numRegen.Name = "numRegen"
        Me.numRegen.Size = New System.Drawing.Size(75, 20)
        Me.numRegen.TabIndex = 9
        Me.ToolTips.SetToolTip(Me.numRegen, "The number of levels of power regen you have trained.")
        '
        'Timer
        '
        Me.Timer.Interval = 5000
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(136, 91)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(34, 13)
        Me.lblTime.TabIndex = 10
        Me.lblTime.Text = "Time"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(13, 143)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 13
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(192, 143)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 12
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'grpPower
        '
        Me.grpPower.Controls.Add(Me.progressBar)
        Me.grpPower.Controls.Add(Me.lblCurrent)
        Me.grpPower.Controls.Add(Me.lblMax)
        Me.grpPower.Controls.Add(Me.numCurrent)
        Me.grpPower.Controls.Add(Me.numMax)
        Me.grpPower.Location = New System.Drawing.Point(13, 14)
        Me.grpPower.Name = "grpPower"
        Me.grpPower.Size = New System.Drawing.Size(256, 74)
        Me.grpPower.TabIndex = 7
        Me.grpPower.TabStop = False
        Me.grpPower.Text = "Power"
        '
        'progressBar
        '
        Me.progressBar.Location = New System.Drawing.Point(77, 34)
        Me.progressBar.MarqueeAnimationSpeed = 1
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Size = New System.Drawing.Size(100, 20)
        Me.progressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progressBar.TabIndex = 2
        '
        'lblCurrent
        '
        Me.lblCurrent.AutoSize = True
        Me.lblCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent.Location = New System.Drawing.Point(6, 16)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(48, 13)
        Me.lblCurrent.TabIndex = 0
        Me.lblCurrent.Text = "Current"
        '
        'lblMax
        '
        Me.lblMax.AutoSize = True
        Me.lblMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax.Location = New System.Drawing.Point(180, 16)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(30, 13)
        Me.lblMax.TabIndex = 3
        Me.lblMax.Text = "Max"
        '
        'lblRegenLvl
        '
        Me.lblRegenLvl.AutoSize = True
        Me.lblRegenLvl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegenLvl.Location = New System.Drawing.Point(10, 91)
        Me.lblRegenLvl.Name = "lblRegenLvl"
        Me.lblRegenLvl.Size = New System.Drawing.Size(83, 13)
        Me.lblRegenLvl.TabIndex = 8
        Me.lblRegenLvl.Text = "Power Regen"
        Me.ToolTips.SetToolTip(Me.lblRegenLvl, "The number of levels of power regen you have trained.")
        '
        'frmRegen
        '
        Me.AcceptButton = Me.btnCalc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(278, 180)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.grpPower)
        Me.Controls.Add(Me.lblRegenLvl)
        Me.Controls.Add(Me.numRegen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmRegen"
        Me.Text = "Power Regen Tool"
        CType(Me.numCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRegen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPower.ResumeLayout(False)
        Me.grpPower.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents grpPower As System.Windows.Forms.GroupBox
    Friend WithEvents progressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents numCurrent As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRegenLvl As System.Windows.Forms.Label
    Friend WithEvents numRegen As System.Windows.Forms.NumericUpDown
End Class
