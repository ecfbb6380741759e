<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHVBattleTimer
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
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.grpOptions = New System.Windows.Forms.GroupBox()
    Me.lblMinutes = New System.Windows.Forms.Label()
    Me.numMinutes = New System.Windows.Forms.NumericUpDown()
    Me.chkReminder = New System.Windows.Forms.CheckBox()
    Me.lblReminderQuestion = New System.Windows.Forms.Label()
    Me.rdoNotify = New System.Windows.Forms.RadioButton()
    Me.rdoBrowser = New System.Windows.Forms.RadioButton()
    Me.lblOptionExplanation = New System.Windows.Forms.Label()
    Me.btnStart = New System.Windows.Forms.Button()
    Me.btnAbort = New System.Windows.Forms.Button()
    Me.grpOptions.SuspendLayout()
    CType(Me.numMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'btnCancel
    '
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.Location = New System.Drawing.Point(197, 195)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(75, 23)
    Me.btnCancel.TabIndex = 7
    Me.btnCancel.Text = "Cancel"
    Me.btnCancel.UseVisualStyleBackColor = True
    '
    'grpOptions
    '
    Me.grpOptions.Controls.Add(Me.lblMinutes)
    Me.grpOptions.Controls.Add(Me.numMinutes)
    Me.grpOptions.Controls.Add(Me.chkReminder)
    Me.grpOptions.Controls.Add(Me.lblReminderQuestion)
    Me.grpOptions.Controls.Add(Me.rdoNotify)
    Me.grpOptions.Controls.Add(Me.rdoBrowser)
    Me.grpOptions.Controls.Add(Me.lblOptionExplanation)
    Me.grpOptions.Location = New System.Drawing.Point(12, 12)
    Me.grpOptions.Name = "grpOptions"
    Me.grpOptions.Size = New System.Drawing.Size(260, 177)
    Me.grpOptions.TabIndex = 4
    Me.grpOptions.TabStop = False
    Me.grpOptions.Text = "Options"
    '
    'lblMinutes
    '
    Me.lblMinutes.AutoSize = True
    Me.lblMinutes.Location = New System.Drawing.Point(151, 153)
    Me.lblMinutes.Name = "lblMinutes"
    Me.lblMinutes.Size = New System.Drawing.Size(43, 13)
    Me.lblMinutes.TabIndex = 6
    Me.lblMinutes.Text = "minutes"
    '
    'numMinutes
    '
    Me.numMinutes.Location = New System.Drawing.Point(88, 151)
    Me.numMinutes.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
    Me.numMinutes.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
    Me.numMinutes.Name = "numMinutes"
    Me.numMinutes.Size = New System.Drawing.Size(57, 20)
    Me.numMinutes.TabIndex = 5
    Me.numMinutes.Value = New Decimal(New Integer() {15, 0, 0, 0})
    '
    'chkReminder
    '
    Me.chkReminder.AutoSize = True
    Me.chkReminder.Location = New System.Drawing.Point(9, 152)
    Me.chkReminder.Name = "chkReminder"
    Me.chkReminder.Size = New System.Drawing.Size(76, 17)
    Me.chkReminder.TabIndex = 4
    Me.chkReminder.Text = "Yes, every"
    Me.chkReminder.UseVisualStyleBackColor = True
    '
    'lblReminderQuestion
    '
    Me.lblReminderQuestion.Location = New System.Drawing.Point(6, 114)
    Me.lblReminderQuestion.Name = "lblReminderQuestion"
    Me.lblReminderQuestion.Size = New System.Drawing.Size(248, 34)
    Me.lblReminderQuestion.TabIndex = 3
    Me.lblReminderQuestion.Text = "Would you like to be reminded of time remaining?"
    '
    'rdoNotify
    '
    Me.rdoNotify.AutoSize = True
    Me.rdoNotify.Location = New System.Drawing.Point(9, 86)
    Me.rdoNotify.Name = "rdoNotify"
    Me.rdoNotify.Size = New System.Drawing.Size(90, 17)
    Me.rdoNotify.TabIndex = 2
    Me.rdoNotify.TabStop = True
    Me.rdoNotify.Text = "Notify by Tray"
    Me.rdoNotify.UseVisualStyleBackColor = True
    '
    'rdoBrowser
    '
    Me.rdoBrowser.AutoSize = True
    Me.rdoBrowser.Checked = True
    Me.rdoBrowser.Location = New System.Drawing.Point(9, 63)
    Me.rdoBrowser.Name = "rdoBrowser"
    Me.rdoBrowser.Size = New System.Drawing.Size(102, 17)
    Me.rdoBrowser.TabIndex = 1
    Me.rdoBrowser.TabStop = True
    Me.rdoBrowser.Text = "Launch Browser"
    Me.rdoBrowser.UseVisualStyleBackColor = True
    '
    'lblOptionExplanation
    '
    Me.lblOptionExplanation.Location = New System.Drawing.Point(6, 16)
    Me.lblOptionExplanation.Name = "lblOptionExplanation"
    Me.lblOptionExplanation.Size = New System.Drawing.Size(248, 44)
    Me.lblOptionExplanation.TabIndex = 0
    Me.lblOptionExplanation.Text = "Please choose if you want the timer to auto-launch your browser to e-hentai.org o" & _
        "r to recieve a notification via the system tray."
    '
    'btnStart
    '
    Me.btnStart.Location = New System.Drawing.Point(35, 195)
    Me.btnStart.Name = "btnStart"
    Me.btnStart.Size = New System.Drawing.Size(75, 23)
    Me.btnStart.TabIndex = 5
    Me.btnStart.Text = "Start"
    Me.btnStart.UseVisualStyleBackColor = True
    '
    'btnAbort
    '
    Me.btnAbort.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnAbort.Location = New System.Drawing.Point(116, 195)
    Me.btnAbort.Name = "btnAbort"
    Me.btnAbort.Size = New System.Drawing.Size(75, 23)
    Me.btnAbort.TabIndex = 6
    Me.btnAbort.Text = "Abort"
    Me.btnAbort.UseVisualStyleBackColor = True
    '
    'frmHVBattleTimer
    '
    Me.AcceptButton = Me.btnStart
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(284, 230)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.grpOptions)
    Me.Controls.Add(Me.btnStart)
    Me.Controls.Add(Me.btnAbort)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MinimizeBox = False
    Me.Name = "frmHVBattleTimer"
    Me.ShowIcon = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "HV Battle Timer"
    Me.grpOptions.ResumeLayout(False)
    Me.grpOptions.PerformLayout()
    CType(Me.numMinutes, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents btnCancel As System.Windows.Forms.Button
  Friend WithEvents grpOptions As System.Windows.Forms.GroupBox
  Friend WithEvents lblMinutes As System.Windows.Forms.Label
  Friend WithEvents numMinutes As System.Windows.Forms.NumericUpDown
  Friend WithEvents chkReminder As System.Windows.Forms.CheckBox
  Friend WithEvents lblReminderQuestion As System.Windows.Forms.Label
  Friend WithEvents rdoNotify As System.Windows.Forms.RadioButton
  Friend WithEvents rdoBrowser As System.Windows.Forms.RadioButton
  Friend WithEvents lblOptionExplanation As System.Windows.Forms.Label
  Friend WithEvents btnStart As System.Windows.Forms.Button
  Friend WithEvents btnAbort As System.Windows.Forms.Button
End Class
