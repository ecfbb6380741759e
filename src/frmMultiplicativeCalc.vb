''' <summary>
''' Combines seven percentages multiplicatively, adds one more percentage directly, and shows the
''' total with two decimals. The calculate handler reads every spinner on each click. The clear
''' handler zeroes all eight spinners and sets the label to the same text a zero result would show.
''' Entering any spinner selects its text so typing replaces it.
''' </summary>
Public Class frmMultiplicativeCalc
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' Each percentage becomes the fraction it leaves over, so 20 becomes 0.8 and 0 leaves the
        ' product unchanged.
        Dim dblFactor1 As Double = 1 - Convert.ToDouble(numPiece1.Value) / 100
        Dim dblFactor2 As Double = 1 - Convert.ToDouble(numPiece2.Value) / 100
        Dim dblFactor3 As Double = 1 - Convert.ToDouble(numPiece3.Value) / 100
        Dim dblFactor4 As Double = 1 - Convert.ToDouble(numPiece4.Value) / 100
        Dim dblFactor5 As Double = 1 - Convert.ToDouble(numPiece5.Value) / 100
        Dim dblFactor6 As Double = 1 - Convert.ToDouble(numPiece6.Value) / 100
        Dim dblFactor7 As Double = 1 - Convert.ToDouble(numPiece7.Value) / 100


        ' For 20 and 50 with the rest zero, 100 - 100 * 0.8 * 0.5 gives 60, not the 70 a plain sum
        ' would give; numPieceAdd is then added on top without being compounded.
        Dim totalActive As Double = 100 - 100 * dblFactor1 * dblFactor2 * dblFactor3 * dblFactor4 * dblFactor5 * dblFactor6 * dblFactor7 + Convert.ToDouble(numPieceAdd.Value)
        lblMultiplicativeTotal.Text = totalActive.ToString("0.00")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        numPiece1.Value = 0
        numPiece2.Value = 0
        numPiece3.Value = 0
        numPiece4.Value = 0
        numPiece5.Value = 0
        numPiece6.Value = 0
        numPiece7.Value = 0
        numPieceAdd.Value = 0

        lblMultiplicativeTotal.Text = "0.00"
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub highlight(ByVal sender As Object, ByVal e As EventArgs) Handles numPieceAdd.Enter, numPiece1.Enter, numPiece2.Enter, numPiece3.Enter, numPiece4.Enter, numPiece5.Enter, numPiece6.Enter, numPiece7.Enter
        Dim objSender As NumericUpDown = CType(sender, NumericUpDown)
        ' Selects up to the first 10 characters, so a new value overwrites the old one.
        objSender.Select(0, 10)
    End Sub
End Class
