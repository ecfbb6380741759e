<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMultiplicativeCalc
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
        Me.lblMultiplicativeStatExplain = New System.Windows.Forms.Label
        Me.numPieceAdd = New System.Windows.Forms.NumericUpDown
        Me.lblPieceAdd = New System.Windows.Forms.Label
        Me.numPiece7 = New System.Windows.Forms.NumericUpDown
        Me.numPiece6 = New System.Windows.Forms.NumericUpDown
        Me.numPiece5 = New System.Windows.Forms.NumericUpDown
        Me.numPiece4 = New System.Windows.Forms.NumericUpDown
        Me.numPiece3 = New System.Windows.Forms.NumericUpDown
        Me.numPiece2 = New System.Windows.Forms.NumericUpDown
        Me.numPiece1 = New System.Windows.Forms.NumericUpDown
        Me.lblMultiplicativeTotal = New System.Windows.Forms.Label
        Me.lblMultiplicativeTotalTitle = New System.Windows.Forms.Label
        Me.lblPiece7 = New System.Windows.Forms.Label
        Me.lblPiece6 = New System.Windows.Forms.Label
        Me.lblPiece5 = New System.Windows.Forms.Label
        Me.lblPiece4 = New System.Windows.Forms.Label
        Me.lblPiece3 = New System.Windows.Forms.Label
        Me.lblPiece2 = New System.Windows.Forms.Label
        Me.lblPiece1 = New System.Windows.Forms.Label
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.numPieceAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPiece7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPiece6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPiece5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPiece4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPiece3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPiece2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPiece1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMultiplicativeStatExplain
        '
        Me.lblMultiplicativeStatExplain.Location = New System.Drawing.Point(12, 9)
        Me.lblMultiplicativeStatExplain.Name = "lblMultiplicativeStatExplain"
        Me.lblMultiplicativeStatExplain.Size = New System.Drawing.Size(238, 59)
        Me.lblMultiplicativeStatExplain.TabIndex = 21
        Me.lblMultiplicativeStatExplain.Text = "Calculates Multiplicative Stats such as Attack/Magic accuracy, Attack/Magic mitig" & _
            "ation, elemental mitigations, evade, parry, block, and resist."
        '
        'numPieceAdd
        '
        Me.numPieceAdd.DecimalPlaces = 2
        Me.numPieceAdd.Location = New System.Drawing.Point(193, 151)
        Me.numPieceAdd.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPieceAdd.Name = "numPieceAdd"
        Me.numPieceAdd.Size = New System.Drawing.Size(60, 20)
        Me.numPieceAdd.TabIndex = 15
        Me.numPieceAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPieceAdd
        '
        Me.lblPieceAdd.AutoSize = True
        Me.lblPieceAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPieceAdd.Location = New System.Drawing.Point(137, 153)
        Me.lblPieceAdd.Name = "lblPieceAdd"
        Me.lblPieceAdd.Size = New System.Drawing.Size(29, 13)
        Me.lblPieceAdd.TabIndex = 14
        Me.lblPieceAdd.Text = "Add"
        '
        'numPiece7
        '
        Me.numPiece7.DecimalPlaces = 2
        Me.numPiece7.Location = New System.Drawing.Point(193, 125)
        Me.numPiece7.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPiece7.Name = "numPiece7"
        Me.numPiece7.Size = New System.Drawing.Size(60, 20)
        Me.numPiece7.TabIndex = 13
        Me.numPiece7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numPiece6
        '
        Me.numPiece6.DecimalPlaces = 2
        Me.numPiece6.Location = New System.Drawing.Point(193, 99)
        Me.numPiece6.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPiece6.Name = "numPiece6"
        Me.numPiece6.Size = New System.Drawing.Size(60, 20)
        Me.numPiece6.TabIndex = 11
        Me.numPiece6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numPiece5
        '
        Me.numPiece5.DecimalPlaces = 2
        Me.numPiece5.Location = New System.Drawing.Point(193, 71)
        Me.numPiece5.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPiece5.Name = "numPiece5"
        Me.numPiece5.Size = New System.Drawing.Size(60, 20)
        Me.numPiece5.TabIndex = 9
        Me.numPiece5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numPiece4
        '
        Me.numPiece4.DecimalPlaces = 2
        Me.numPiece4.Location = New System.Drawing.Point(68, 151)
        Me.numPiece4.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPiece4.Name = "numPiece4"
        Me.numPiece4.Size = New System.Drawing.Size(60, 20)
        Me.numPiece4.TabIndex = 7
        Me.numPiece4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numPiece3
        '
        Me.numPiece3.DecimalPlaces = 2
        Me.numPiece3.Location = New System.Drawing.Point(68, 125)
        Me.numPiece3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPiece3.Name = "numPiece3"
        Me.numPiece3.Size = New System.Drawing.Size(60, 20)
        Me.numPiece3.TabIndex = 5
        Me.numPiece3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numPiece2
        '
        Me.numPiece2.DecimalPlaces = 2
        Me.numPiece2.Location = New System.Drawing.Point(68, 99)
        Me.numPiece2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPiece2.Name = "numPiece2"
        Me.numPiece2.Size = New System.Drawing.Size(60, 20)
        Me.numPiece2.TabIndex = 3
        Me.numPiece2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numPiece1
        '
        Me.numPiece1.DecimalPlaces = 2
        Me.numPiece1.Location = New System.Drawing.Point(68, 71)
        Me.numPiece1.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numPiece1.Name = "numPiece1"
        Me.numPiece1.Size = New System.Drawing.Size(60, 20)
        Me.numPiece1.TabIndex = 1
        Me.numPiece1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMultiplicativeTotal
        '
        Me.lblMultiplicativeTotal.Location = New System.Drawing.Point(68, 179)
        Me.lblMultiplicativeTotal.Name = "lblMultiplicativeTotal"
        Me.lblMultiplicativeTotal.Size = New System.Drawing.Size(60, 13)
        Me.lblMultiplicativeTotal.TabIndex = 17
        Me.lblMultiplicativeTotal.Text = "0.00"
        Me.lblMultiplicativeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMultiplicativeTotalTitle
        '
        Me.lblMultiplicativeTotalTitle.AutoSize = True
        Me.lblMultiplicativeTotalTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiplicativeTotalTitle.Location = New System.Drawing.Point(12, 179)
        Me.lblMultiplicativeTotalTitle.Name = "lblMultiplicativeTotalTitle"
        Me.lblMultiplicativeTotalTitle.Size = New System.Drawing.Size(36, 13)
        Me.lblMultiplicativeTotalTitle.TabIndex = 16
        Me.lblMultiplicativeTotalTitle.Text = "Total"
        '
        'lblPiece7
        '
        Me.lblPiece7.AutoSize = True
        Me.lblPiece7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiece7.Location = New System.Drawing.Point(137, 127)
        Me.lblPiece7.Name = "lblPiece7"
        Me.lblPiece7.Size = New System.Drawing.Size(50, 13)
        Me.lblPiece7.TabIndex = 12
        Me.lblPiece7.Text = "Piece 7"
        '
        'lblPiece6
        '
        Me.lblPiece6.AutoSize = True
        Me.lblPiece6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiece6.Location = New System.Drawing.Point(137, 101)
        Me.lblPiece6.Name = "lblPiece6"
        Me.lblPiece6.Size = New System.Drawing.Size(50, 13)
        Me.lblPiece6.TabIndex = 10
        Me.lblPiece6.Text = "Piece 6"
        '
        'lblPiece5
        '
        Me.lblPiece5.AutoSize = True
        Me.lblPiece5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiece5.Location = New System.Drawing.Point(137, 73)
        Me.lblPiece5.Name = "lblPiece5"
        Me.lblPiece5.Size = New System.Drawing.Size(50, 13)
        Me.lblPiece5.TabIndex = 8
        Me.lblPiece5.Text = "Piece 5"
        '
        'lblPiece4
        '
        Me.lblPiece4.AutoSize = True
        Me.lblPiece4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiece4.Location = New System.Drawing.Point(12, 153)
        Me.lblPiece4.Name = "lblPiece4"
        Me.lblPiece4.Size = New System.Drawing.Size(50, 13)
        Me.lblPiece4.TabIndex = 6
        Me.lblPiece4.Text = "Piece 4"
        '
        'lblPiece3
        '
        Me.lblPiece3.AutoSize = True
        Me.lblPiece3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiece3.Location = New System.Drawing.Point(12, 127)
        Me.lblPiece3.Name = "lblPiece3"
        Me.lblPiece3.Size = New System.Drawing.Size(50, 13)
        Me.lblPiece3.TabIndex = 4
        Me.lblPiece3.Text = "Piece 3"
        '
        'lblPiece2
        '
        Me.lblPiece2.AutoSize = True
        Me.lblPiece2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiece2.Location = New System.Drawing.Point(12, 101)
        Me.lblPiece2.Name = "lblPiece2"
        Me.lblPiece2.Size = New System.Drawing.Size(50, 13)
        Me.lblPiece2.TabIndex = 2
        Me.lblPiece2.Text = "Piece 2"
        '
        'lblPiece1
        '
        Me.lblPiece1.AutoSize = True
        Me.lblPiece1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiece1.Location = New System.Drawing.Point(12, 73)
        Me.lblPiece1.Name = "lblPiece1"
        Me.lblPiece1.Size = New System.Drawing.Size(50, 13)
        Me.lblPiece1.TabIndex = 0
        Me.lblPiece1.Text = "Piece 1"
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(12, 208)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(60, 23)
        Me.btnCalc.TabIndex = 18
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(102, 208)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(60, 23)
        Me.btnClear.TabIndex = 19
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(192, 208)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(60, 23)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmMultiplicativeCalc
        '
        Me.AcceptButton = Me.btnCalc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(265, 244)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.lblMultiplicativeStatExplain)
        Me.Controls.Add(Me.numPieceAdd)
        Me.Controls.Add(Me.lblPieceAdd)
        Me.Controls.Add(Me.numPiece7)
        Me.Controls.Add(Me.numPiece6)
        Me.Controls.Add(Me.numPiece5)
        Me.Controls.Add(Me.numPiece4)
        Me.Controls.Add(Me.numPiece3)
        Me.Controls.Add(Me.numPiece2)
        Me.Controls.Add(Me.numPiece1)
        Me.Controls.Add(Me.lblMultiplicativeTotal)
        Me.Controls.Add(Me.lblMultiplicativeTotalTitle)
        Me.Controls.Add(Me.lblPiece7)
        Me.Controls.Add(Me.lblPiece6)
        Me.Controls.Add(Me.lblPiece5)
        Me.Controls.Add(Me.lblPiece4)
        Me.Controls.Add(Me.lblPiece3)
        Me.Controls.Add(Me.lblPiece2)
        Me.Controls.Add(Me.lblPiece1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmMultiplicativeCalc"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Multiplicative Stat Calc"
        CType(Me.numPieceAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPiece7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPiece6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPiece5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPiece4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPiece3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPiece2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPiece1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMultiplicativeStatExplain As System.Windows.Forms.Label
    Friend WithEvents numPieceAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPieceAdd As System.Windows.Forms.Label
    Friend WithEvents numPiece7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPiece6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPiece5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPiece4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPiece3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPiece2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPiece1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMultiplicativeTotal As System.Windows.Forms.Label
    Friend WithEvents lblMultiplicativeTotalTitle As System.Windows.Forms.Label
    Friend WithEvents lblPiece7 As System.Windows.Forms.Label
    Friend WithEvents lblPiece6 As System.Windows.Forms.Label
    Friend WithEvents lblPiece5 As System.Windows.Forms.Label
    Friend WithEvents lblPiece4 As System.Windows.Forms.Label
    Friend WithEvents lblPiece3 As System.Windows.Forms.Label
    Friend WithEvents lblPiece2 As System.Windows.Forms.Label
    Friend WithEvents lblPiece1 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
