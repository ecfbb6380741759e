<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.openFD = New System.Windows.Forms.OpenFileDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabBehavior = New System.Windows.Forms.TabPage
        Me.grpBackups = New System.Windows.Forms.GroupBox
        Me.lblAskDays = New System.Windows.Forms.Label
        Me.numAutoBackupDays = New System.Windows.Forms.NumericUpDown
        Me.lblAskEvery = New System.Windows.Forms.Label
        Me.chkAutoBackup = New System.Windows.Forms.CheckBox
        Me.lblAutoAskBackup = New System.Windows.Forms.Label
        Me.grpDisplay = New System.Windows.Forms.GroupBox
        Me.chkMinimize = New System.Windows.Forms.CheckBox
        Me.lblMinimize = New System.Windows.Forms.Label
        Me.tabWeb = New System.Windows.Forms.TabPage
        Me.grpUpdate = New System.Windows.Forms.GroupBox
        Me.lblDays = New System.Windows.Forms.Label
        Me.numUpdateDays = New System.Windows.Forms.NumericUpDown
        Me.lblHowOften = New System.Windows.Forms.Label
        Me.chkAutoUpdate = New System.Windows.Forms.CheckBox
        Me.lblCheckForUpdates = New System.Windows.Forms.Label
        Me.grpWeb = New System.Windows.Forms.GroupBox
        Me.btnClearBrowser = New System.Windows.Forms.Button
        Me.btnBrowseBrowser = New System.Windows.Forms.Button
        Me.txtBrowserPath = New System.Windows.Forms.TextBox
        Me.lblWebExplanation = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblShowSplashTitle = New System.Windows.Forms.Label
        Me.chkShowSplash = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.tabBehavior.SuspendLayout()
        Me.grpBackups.SuspendLayout()
        CType(Me.numAutoBackupDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDisplay.SuspendLayout()
        Me.tabWeb.SuspendLayout()
        Me.grpUpdate.SuspendLayout()
        CType(Me.numUpdateDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWeb.SuspendLayout()
        Me.SuspendLayout()
        '
        'openFD
        '
        Me.openFD.FileName = "Your Web Browser.exe"
        Me.openFD.Filter = "Web Browser|*.exe"
        Me.openFD.Title = "Web Browser Path"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabBehavior)
        Me.TabControl1.Controls.Add(Me.tabWeb)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(354, 284)
        Me.TabControl1.TabIndex = 0
        '
        'tabBehavior
        '
        Me.tabBehavior.Controls.Add(Me.grpBackups)
        Me.tabBehavior.Controls.Add(Me.grpDisplay)
        Me.tabBehavior.Location = New System.Drawing.Point(4, 22)
        Me.tabBehavior.Name = "tabBehavior"
        Me.tabBehavior.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBehavior.Size = New System.Drawing.Size(346, 258)
        Me.tabBehavior.TabIndex = 0
        Me.tabBehavior.Text = "Behavior"
        Me.tabBehavior.UseVisualStyleBackColor = True
        '
        'grpBackups
        '
        Me.grpBackups.Controls.Add(Me.lblAskDays)
        Me.grpBackups.Controls.Add(Me.numAutoBackupDays)
        Me.grpBackups.Controls.Add(Me.lblAskEvery)
        Me.grpBackups.Controls.Add(Me.chkAutoBackup)
        Me.grpBackups.Controls.Add(Me.lblAutoAskBackup)
        Me.grpBackups.Location = New System.Drawing.Point(6, 81)
        Me.grpBackups.Name = "grpBackups"
        Me.grpBackups.Size = New System.Drawing.Size(334, 93)
        Me.grpBackups.TabIndex = 1
        Me.grpBackups.TabStop = False
        Me.grpBackups.Text = "Backup"
        '
        'lblAskDays
        '
        Me.lblAskDays.AutoSize = True
        Me.lblAskDays.Location = New System.Drawing.Point(293, 50)
        Me.lblAskDays.Name = "lblAskDays"
        Me.lblAskDays.Size = New System.Drawing.Size(31, 13)
        Me.lblAskDays.TabIndex = 4
        Me.lblAskDays.Text = "Days"
        '
        'numAutoBackupDays
        '
        Me.numAutoBackupDays.Location = New System.Drawing.Point(237, 48)
        Me.numAutoBackupDays.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numAutoBackupDays.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAutoBackupDays.Name = "numAutoBackupDays"
        Me.numAutoBackupDays.Size = New System.Drawing.Size(50, 20)
        Me.numAutoBackupDays.TabIndex = 3
        Me.numAutoBackupDays.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblAskEvery
        '
        Me.lblAskEvery.Location = New System.Drawing.Point(157, 50)
        Me.lblAskEvery.Name = "lblAskEvery"
        Me.lblAskEvery.Size = New System.Drawing.Size(74, 16)
        Me.lblAskEvery.TabIndex = 2
        Me.lblAskEvery.Text = "Ask every "
        '
        'chkAutoBackup
        '
        Me.chkAutoBackup.AutoSize = True
        Me.chkAutoBackup.Location = New System.Drawing.Point(281, 15)
        Me.chkAutoBackup.Name = "chkAutoBackup"
        Me.chkAutoBackup.Size = New System.Drawing.Size(44, 17)
        Me.chkAutoBackup.TabIndex = 1
        Me.chkAutoBackup.Text = "Yes"
        Me.chkAutoBackup.UseVisualStyleBackColor = True
        '
        'lblAutoAskBackup
        '
        Me.lblAutoAskBackup.Location = New System.Drawing.Point(6, 16)
        Me.lblAutoAskBackup.Name = "lblAutoAskBackup"
        Me.lblAutoAskBackup.Size = New System.Drawing.Size(225, 34)
        Me.lblAutoAskBackup.TabIndex = 0
        Me.lblAutoAskBackup.Text = "Would you like to be reminded to backup your settings?"
        '
        'grpDisplay
        '
        Me.grpDisplay.Controls.Add(Me.chkShowSplash)
        Me.grpDisplay.Controls.Add(Me.lblShowSplashTitle)
        Me.grpDisplay.Controls.Add(Me.chkMinimize)
        Me.grpDisplay.Controls.Add(Me.lblMinimize)
        Me.grpDisplay.Location = New System.Drawing.Point(6, 6)
        Me.grpDisplay.Name = "grpDisplay"
        Me.grpDisplay.Size = New System.Drawing.Size(334, 69)
        Me.grpDisplay.TabIndex = 0
        Me.grpDisplay.TabStop = False
        Me.grpDisplay.Text = "Display"
        '
        'chkMinimize
        '
        Me.chkMinimize.AutoSize = True
        Me.chkMinimize.Location = New System.Drawing.Point(281, 15)
        Me.chkMinimize.Name = "chkMinimize"
        Me.chkMinimize.Size = New System.Drawing.Size(44, 17)
        Me.chkMinimize.TabIndex = 1
        Me.chkMinimize.Text = "Yes"
        Me.chkMinimize.UseVisualStyleBackColor = True
        '
        'lblMinimize
        '
        Me.lblMinimize.Location = New System.Drawing.Point(6, 16)
        Me.lblMinimize.Name = "lblMinimize"
        Me.lblMinimize.Size = New System.Drawing.Size(225, 27)
        Me.lblMinimize.TabIndex = 0
        Me.lblMinimize.Text = "Minimize main window instead of closing it?"
        '
        'tabWeb
        '
        Me.tabWeb.Controls.Add(Me.grpUpdate)
        Me.tabWeb.Controls.Add(Me.grpWeb)
        Me.tabWeb.Location = New System.Drawing.Point(4, 22)
        Me.tabWeb.Name = "tabWeb"
        Me.tabWeb.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWeb.Size = New System.Drawing.Size(346, 258)
        Me.tabWeb.TabIndex = 1
        Me.tabWeb.Text = "Web"
        Me.tabWeb.UseVisualStyleBackColor = True
        '
        'grpUpdate
        '
        Me.grpUpdate.Controls.Add(Me.lblDays)
        Me.grpUpdate.Controls.Add(Me.numUpdateDays)
        Me.grpUpdate.Controls.Add(Me.lblHowOften)
        Me.grpUpdate.Controls.Add(Me.chkAutoUpdate)
        Me.grpUpdate.Controls.Add(Me.lblCheckForUpdates)
        Me.grpUpdate.Location = New System.Drawing.Point(6, 137)
        Me.grpUpdate.Name = "grpUpdate"
        Me.grpUpdate.Size = New System.Drawing.Size(331, 84)
        Me.grpUpdate.TabIndex = 1
        Me.grpUpdate.TabStop = False
        Me.grpUpdate.Text = "Updates"
        '
        'lblDays
        '
        Me.lblDays.AutoSize = True
        Me.lblDays.Location = New System.Drawing.Point(286, 50)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(31, 13)
        Me.lblDays.TabIndex = 4
        Me.lblDays.Text = "Days"
        '
        'numUpdateDays
        '
        Me.numUpdateDays.Location = New System.Drawing.Point(230, 48)
        Me.numUpdateDays.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.numUpdateDays.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpdateDays.Name = "numUpdateDays"
        Me.numUpdateDays.Size = New System.Drawing.Size(50, 20)
        Me.numUpdateDays.TabIndex = 3
        Me.numUpdateDays.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblHowOften
        '
        Me.lblHowOften.Location = New System.Drawing.Point(150, 50)
        Me.lblHowOften.Name = "lblHowOften"
        Me.lblHowOften.Size = New System.Drawing.Size(74, 16)
        Me.lblHowOften.TabIndex = 2
        Me.lblHowOften.Text = "Check every "
        '
        'chkAutoUpdate
        '
        Me.chkAutoUpdate.AutoSize = True
        Me.chkAutoUpdate.Location = New System.Drawing.Point(281, 19)
        Me.chkAutoUpdate.Name = "chkAutoUpdate"
        Me.chkAutoUpdate.Size = New System.Drawing.Size(44, 17)
        Me.chkAutoUpdate.TabIndex = 1
        Me.chkAutoUpdate.Text = "Yes"
        Me.chkAutoUpdate.UseVisualStyleBackColor = True
        '
        'lblCheckForUpdates
        '
        Me.lblCheckForUpdates.Location = New System.Drawing.Point(6, 16)
        Me.lblCheckForUpdates.Name = "lblCheckForUpdates"
        Me.lblCheckForUpdates.Size = New System.Drawing.Size(218, 34)
        Me.lblCheckForUpdates.TabIndex = 0
        Me.lblCheckForUpdates.Text = "Would you like me to automatically check for updates every so often?"
        '
        'grpWeb
        '
        Me.grpWeb.Controls.Add(Me.btnClearBrowser)
        Me.grpWeb.Controls.Add(Me.btnBrowseBrowser)
        Me.grpWeb.Controls.Add(Me.txtBrowserPath)
        Me.grpWeb.Controls.Add(Me.lblWebExplanation)
        Me.grpWeb.Location = New System.Drawing.Point(6, 6)
        Me.grpWeb.Name = "grpWeb"
        Me.grpWeb.Size = New System.Drawing.Size(331, 125)
        Me.grpWeb.TabIndex = 0
        Me.grpWeb.TabStop = False
        Me.grpWeb.Text = "Web Browser"
        '
        'btnClearBrowser
        '
        Me.btnClearBrowser.Location = New System.Drawing.Point(9, 91)
        Me.btnClearBrowser.Name = "btnClearBrowser"
        Me.btnClearBrowser.Size = New System.Drawing.Size(65, 23)
        Me.btnClearBrowser.TabIndex = 3
        Me.btnClearBrowser.Text = "Clear"
        Me.btnClearBrowser.UseVisualStyleBackColor = True
        '
        'btnBrowseBrowser
        '
        Me.btnBrowseBrowser.Location = New System.Drawing.Point(260, 91)
        Me.btnBrowseBrowser.Name = "btnBrowseBrowser"
        Me.btnBrowseBrowser.Size = New System.Drawing.Size(65, 23)
        Me.btnBrowseBrowser.TabIndex = 2
        Me.btnBrowseBrowser.Text = "Browse"
        Me.btnBrowseBrowser.UseVisualStyleBackColor = True
        '
        'txtBrowserPath
        '
        Me.txtBrowserPath.Location = New System.Drawing.Point(9, 65)
        Me.txtBrowserPath.Name = "txtBrowserPath"
        Me.txtBrowserPath.ReadOnly = True
        Me.txtBrowserPath.Size = New System.Drawing.Size(316, 20)
        Me.txtBrowserPath.TabIndex = 1
        Me.txtBrowserPath.TabStop = False
        '
        'lblWebExplanation
        '
        Me.lblWebExplanation.Location = New System.Drawing.Point(6, 16)
        Me.lblWebExplanation.Name = "lblWebExplanation"
        Me.lblWebExplanation.Size = New System.Drawing.Size(319, 46)
        Me.lblWebExplanation.TabIndex = 0
        Me.lblWebExplanation.Text = "By default, this program uses your operating system's default web browser to open" & _
            " web links. If you would like to override this, please point to your browser of " & _
            "choice below."
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(206, 302)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(287, 302)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblShowSplashTitle
        '
        Me.lblShowSplashTitle.Location = New System.Drawing.Point(6, 39)
        Me.lblShowSplashTitle.Name = "lblShowSplashTitle"
        Me.lblShowSplashTitle.Size = New System.Drawing.Size(225, 27)
        Me.lblShowSplashTitle.TabIndex = 2
        Me.lblShowSplashTitle.Text = "Show Splash Screen At Startup?"
        '
        'chkShowSplash
        '
        Me.chkShowSplash.AutoSize = True
        Me.chkShowSplash.Location = New System.Drawing.Point(281, 38)
        Me.chkShowSplash.Name = "chkShowSplash"
        Me.chkShowSplash.Size = New System.Drawing.Size(44, 17)
        Me.chkShowSplash.TabIndex = 3
        Me.chkShowSplash.Text = "Yes"
        Me.chkShowSplash.UseVisualStyleBackColor = True
        '
        'frmOptions
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(378, 337)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "EH Calc Options"
        Me.TabControl1.ResumeLayout(False)
        Me.tabBehavior.ResumeLayout(False)
        Me.grpBackups.ResumeLayout(False)
        Me.grpBackups.PerformLayout()
        CType(Me.numAutoBackupDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDisplay.ResumeLayout(False)
        Me.grpDisplay.PerformLayout()
        Me.tabWeb.ResumeLayout(False)
        Me.grpUpdate.ResumeLayout(False)
        Me.grpUpdate.PerformLayout()
        CType(Me.numUpdateDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWeb.ResumeLayout(False)
        Me.grpWeb.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents openFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabBehavior As System.Windows.Forms.TabPage
    Friend WithEvents tabWeb As System.Windows.Forms.TabPage
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpDisplay As System.Windows.Forms.GroupBox
    Friend WithEvents chkMinimize As System.Windows.Forms.CheckBox
    Friend WithEvents lblMinimize As System.Windows.Forms.Label
    Friend WithEvents grpBackups As System.Windows.Forms.GroupBox
    Friend WithEvents chkAutoBackup As System.Windows.Forms.CheckBox
    Friend WithEvents lblAutoAskBackup As System.Windows.Forms.Label
    Friend WithEvents grpUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents numUpdateDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHowOften As System.Windows.Forms.Label
    Friend WithEvents chkAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents lblCheckForUpdates As System.Windows.Forms.Label
    Friend WithEvents grpWeb As System.Windows.Forms.GroupBox
    Friend WithEvents btnClearBrowser As System.Windows.Forms.Button
    Friend WithEvents btnBrowseBrowser As System.Windows.Forms.Button
    Friend WithEvents txtBrowserPath As System.Windows.Forms.TextBox
    Friend WithEvents lblWebExplanation As System.Windows.Forms.Label
    Friend WithEvents lblAskDays As System.Windows.Forms.Label
    Friend WithEvents numAutoBackupDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAskEvery As System.Windows.Forms.Label
    Friend WithEvents chkShowSplash As System.Windows.Forms.CheckBox
    Friend WithEvents lblShowSplashTitle As System.Windows.Forms.Label
End Class
