<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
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
        Me.lnkSupport = New System.Windows.Forms.LinkLabel
        Me.lnkEH = New System.Windows.Forms.LinkLabel
        Me.lnkKarma = New System.Windows.Forms.LinkLabel
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblQuote = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.lblProductName = New System.Windows.Forms.Label
        Me.lblLoading = New System.Windows.Forms.Label
        Me.picGirl = New System.Windows.Forms.PictureBox
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picGirl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lnkSupport
        '
        Me.lnkSupport.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkSupport.AutoSize = True
        Me.lnkSupport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lnkSupport.ForeColor = System.Drawing.Color.White
        Me.lnkSupport.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSupport.LinkColor = System.Drawing.Color.White
        Me.lnkSupport.Location = New System.Drawing.Point(150, 202)
        Me.lnkSupport.Name = "lnkSupport"
        Me.lnkSupport.Size = New System.Drawing.Size(52, 13)
        Me.lnkSupport.TabIndex = 24
        Me.lnkSupport.TabStop = True
        Me.lnkSupport.Tag = "http://forums.e-hentai.org/index.php?showtopic=16301"
        Me.lnkSupport.Text = "Support"
        Me.lnkSupport.Visible = False
        Me.lnkSupport.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkEH
        '
        Me.lnkEH.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkEH.AutoSize = True
        Me.lnkEH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lnkEH.ForeColor = System.Drawing.Color.White
        Me.lnkEH.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkEH.LinkColor = System.Drawing.Color.White
        Me.lnkEH.Location = New System.Drawing.Point(227, 202)
        Me.lnkEH.Name = "lnkEH"
        Me.lnkEH.Size = New System.Drawing.Size(77, 13)
        Me.lnkEH.TabIndex = 25
        Me.lnkEH.TabStop = True
        Me.lnkEH.Tag = "http://e-hentai.org"
        Me.lnkEH.Text = "E-Hentai.org"
        Me.lnkEH.Visible = False
        Me.lnkEH.VisitedLinkColor = System.Drawing.Color.White
        '
        'lnkKarma
        '
        Me.lnkKarma.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkKarma.AutoSize = True
        Me.lnkKarma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lnkKarma.ForeColor = System.Drawing.Color.White
        Me.lnkKarma.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkKarma.LinkColor = System.Drawing.Color.White
        Me.lnkKarma.Location = New System.Drawing.Point(329, 202)
        Me.lnkKarma.Name = "lnkKarma"
        Me.lnkKarma.Size = New System.Drawing.Size(67, 13)
        Me.lnkKarma.TabIndex = 26
        Me.lnkKarma.TabStop = True
        Me.lnkKarma.Tag = "http://e-hentai.org/dmspublic/karma.php?u=10000&k=p"
        Me.lnkKarma.Text = "Donate +K"
        Me.lnkKarma.Visible = False
        Me.lnkKarma.VisitedLinkColor = System.Drawing.Color.White
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(179, 119)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(176, 16)
        Me.lblVersion.TabIndex = 23
        Me.lblVersion.Text = "Version x.x.x.x"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuote
        '
        Me.lblQuote.BackColor = System.Drawing.Color.Transparent
        Me.lblQuote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuote.ForeColor = System.Drawing.Color.White
        Me.lblQuote.Location = New System.Drawing.Point(159, 41)
        Me.lblQuote.Name = "lblQuote"
        Me.lblQuote.Size = New System.Drawing.Size(221, 78)
        Me.lblQuote.TabIndex = 22
        Me.lblQuote.Text = "Put Quote Here"
        Me.lblQuote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQuote.Visible = False
        '
        'lblCopyright
        '
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCopyright.ForeColor = System.Drawing.Color.White
        Me.lblCopyright.Location = New System.Drawing.Point(131, 135)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(269, 51)
        Me.lblCopyright.TabIndex = 21
        Me.lblCopyright.Text = "© 2009-2011 Example Software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Rights Reserved"
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCopyright.Visible = False
        '
        'lblProductName
        '
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductName.ForeColor = System.Drawing.Color.White
        Me.lblProductName.Location = New System.Drawing.Point(148, 9)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(248, 32)
        Me.lblProductName.TabIndex = 20
        Me.lblProductName.Text = "Product Name"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProductName.Visible = False
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.Color.Transparent
        Me.lblLoading.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.ForeColor = System.Drawing.Color.White
        Me.lblLoading.Location = New System.Drawing.Point(134, 200)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(266, 16)
        Me.lblLoading.TabIndex = 19
        Me.lblLoading.Text = "Now Loading..."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picGirl
        '
        Me.picGirl.Image = My.Resources.Resources.computer_girl
        Me.picGirl.Location = New System.Drawing.Point(3, 3)
        Me.picGirl.Name = "picGirl"
        Me.picGirl.Size = New System.Drawing.Size(138, 216)
        Me.picGirl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picGirl.TabIndex = 27
        Me.picGirl.TabStop = False
        '
        'Timer
        '
        Me.Timer.Interval = 5000
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(408, 224)
        Me.Controls.Add(Me.picGirl)
        Me.Controls.Add(Me.lnkSupport)
        Me.Controls.Add(Me.lnkEH)
        Me.Controls.Add(Me.lnkKarma)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblQuote)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.lblLoading)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplash"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Splash"
        CType(Me.picGirl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkSupport As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkEH As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkKarma As System.Windows.Forms.LinkLabel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblQuote As System.Windows.Forms.Label
    Friend WithEvents lblCopyright As System.Windows.Forms.Label
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents picGirl As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
    Friend WithEvents Timer As System.Windows.Forms.Timer

End Class
