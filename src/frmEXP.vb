''' <summary>
''' Works out the experience cost of moving a primary attribute from a current value to a desired
''' value, and recalculates whenever either spinner changes. Calculate picks the direction and
''' passes it to PACost, which sums a rounded per-level cost over every level crossed. A lower
''' target shows the same sum with a minus sign.
''' </summary>
Public Class frmEXP
#Region "-- Calculator -- "

	Private Sub Calculate()
		'gets update Primary Attribute EXP requirement
		Dim intCurrent, intDesired As Integer

		intCurrent = CInt(numPACur.Value)
		intDesired = CInt(numPADes.Value)

		' works out cost based on inputs
		If intDesired <> intCurrent Then
			If intDesired > intCurrent Then
				Dim ULongTotal As ULong = PACost(intCurrent, intDesired, True)
				txtPACost.Text = ULongTotal.ToString("#,#")
			Else '(intDesired < intCurrent)
				Dim ULongTotal As ULong = PACost(intCurrent, intDesired, False)
				txtPACost.Text = "-" + ULongTotal.ToString("#,#")
			End If
		Else '(intDesired = intCurrent)
			txtPACost.Text = "0"
		End If
	End Sub
	Private Sub Clear()
		'sets everything to nothing
		numPACur.Value = 0
		numPADes.Value = 0
		txtPACost.Text = ""
	End Sub

	Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
		Clear()
	End Sub
	Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub

	Private Sub numberChange_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPACur.ValueChanged, numPADes.ValueChanged
		Calculate()
	End Sub
	Private Sub numberHighlight(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPACur.Enter, numPADes.Enter
		Dim numText As NumericUpDown = CType(sender, NumericUpDown)
		' Selects the first four characters of the spinner text so that typing replaces the shown
		' number.
		numText.Select(0, 4)
	End Sub
#End Region
	Private Function PACost(ByVal intCur As Integer, ByVal intDes As Integer, ByVal blnUp As Boolean) As ULong
		'(((x+1)^(1.8932743^(1+(x/400)))))....... orginal
		Dim intCounter As Integer = intCur
		Dim ULongTotal As ULong = 0

		If blnUp Then
			Do Until intCounter >= intDes
				'' adds total need for that guy
				ULongTotal = ULongTotal + CULng(Math.Round((intCounter + 1) ^ (1.8932743 ^ (1 + intCounter / 400))))
				intCounter += 1
			Loop
		Else '(blnUp = false)
			' Starting one below the current value makes the downward loop cover the same levels
			' as the upward one, so going from 2 down to 0 also totals 5.
			intCounter = intCounter - 1
			Do Until intCounter < intDes
				'' adds total need for that guy
				ULongTotal = ULongTotal + CULng(Math.Round((intCounter + 1) ^ (1.8932743 ^ (1 + intCounter / 400))))
				intCounter = intCounter - 1
			Loop
		End If
		Return ULongTotal
	End Function
End Class
