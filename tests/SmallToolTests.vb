''' <summary>
''' Tests four small calculator forms by driving their controls as a user would: set numeric inputs,
''' click buttons, then compare the text they show. Most tests call ResetSettings first, so stored
''' settings cannot change the numbers. MessageBoxAnswerer collects any message boxes shown while it
''' is open, so the tests can check refusals. The multiplicative calculator has no direct
''' construction here; it is opened from the stats form's equipment tab and then found among the
''' open forms.
''' </summary>
Public Class SmallToolTests

    <Fact>
    Public Sub EHTrackerEstimate()
        ResetSettings()
        Dim f As New frmEHTrack()
        f.Show()
        ' log base 1.4159265 of 100 MB = 13.2415, times 10 completions = 132.41; both owned doubles it.
        f.numSize.Value = 100
        f.numCompletions.Value = 10
        f.btnCalc.PerformClick()
        Assert.Equal("132.41", f.txtGP.Text)
        f.rdoBoth.Checked = True
        f.btnCalc.PerformClick()
        ' Rounding comes after doubling: the unrounded 132.415… doubles to 264.83, not 2 × 132.41
        ' = 264.82.
        Assert.Equal("264.83", f.txtGP.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EHTrackerRefusesZeroSizeOrCompletions()
        ResetSettings()
        Dim f As New frmEHTrack()
        f.Show()
        Using boxes As New MessageBoxAnswerer()
            f.numSize.Value = 0
            f.numCompletions.Value = 10
            f.btnCalc.PerformClick()
            f.numSize.Value = 100
            f.numCompletions.Value = 0
            f.btnCalc.PerformClick()
            ' Each refused input shows its own message, in click order, and leaves the result box
            ' empty.
            Assert.Equal({"Size must be greater than 0!", "Completions must be greater than 0"}, boxes.Seen)
        End Using
        Assert.Equal("", f.txtGP.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub MultiplicativePiecesStackAndAddIsFlat()
        ResetSettings()
        Dim stats As New frmHVStat()
        stats.Show()
        stats.TabControl1.SelectedTab = stats.tabEquipment
        stats.btnMultiplicativeCalc.PerformClick()
        ' Single also checks that the button opened exactly one calculator window.
        Dim f = Application.OpenForms.OfType(Of frmMultiplicativeCalc)().Single()
        ' 100 - 100 * 0.9 * 0.8 = 28.00; Add 5 is summed after: 33.00.
        f.numPiece1.Value = 10
        f.numPiece2.Value = 20
        f.btnCalc.PerformClick()
        Assert.Equal("28.00", f.lblMultiplicativeTotal.Text)
        f.numPieceAdd.Value = 5
        f.btnCalc.PerformClick()
        Assert.Equal("33.00", f.lblMultiplicativeTotal.Text)
        f.btnClear.PerformClick()
        Assert.Equal("0.00", f.lblMultiplicativeTotal.Text)
        Assert.Equal(0D, f.numPiece1.Value + f.numPiece2.Value + f.numPieceAdd.Value)
        f.Close()
        stats.Close()
    End Sub

    <Fact>
    Public Sub ExpEqualLevelsAndClear()
        Dim f As New frmEXP()
        f.Show()
        f.numPADes.Value = 3
        f.numPACur.Value = 3
        ' Equal levels give a cost of "0", while Clear blanks the box instead.
        Assert.Equal("0", f.txtPACost.Text)
        f.btnClear.PerformClick()
        Assert.Equal("", f.txtPACost.Text)
        Assert.Equal(0D, f.numPACur.Value + f.numPADes.Value)
        f.Close()
    End Sub

End Class
