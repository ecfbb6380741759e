Public Class HathTests

    <Fact>
    Public Sub PerkCostsNeededAndTime()
        ResetSettings()
        Dim f As New frmHath()
        f.Show()
        ' Each box adds its Tag when ticked and takes it off when cleared: 100 + 300, then 300.
        f.chkPennyPincher.Checked = True
        f.chkFrugality.Checked = True
        f.numCurrentHath.Value = 100
        Assert.Equal("400", f.txtDesiredHath.Text)
        Assert.Equal("300.00", f.txtNeededHath.Text)
        f.chkPennyPincher.Checked = False
        Assert.Equal("300", f.txtDesiredHath.Text)
        Assert.Equal("200.00", f.txtNeededHath.Text)
        ' 10 needed at 7 a day (one server at 1000+ for 24 hours): 1 day, floor(34.29 - 24) = 10
        ' hours, round(2057.14 - 2040) = 17 minutes.
        f.chkFrugality.Checked = False
        f.numCurrentHath.Value = 0
        f.numCustom.Value = 10
        f.numSpeed1.Value = 1000
        f.numHours1.Value = 24
        Assert.Equal("7.00", f.txtTotalRate.Text)
        Assert.Equal("1d, 10h, 17m", f.txtTime.Text)
        ' Holding more than the cost needs nothing.
        f.numCurrentHath.Value = 20
        Assert.Equal("0.00", f.txtNeededHath.Text)
        Assert.Equal("0d, 0h, 0m", f.txtTime.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub RateFromServersSlotsStarsAndAwards()
        ResetSettings()
        Dim f As New frmHath()
        f.Show()
        f.numHours1.Value = 24
        ' Each tier bound is exclusive: 24.9 earns 0, 25 earns 1, 1000 earns 7.
        f.numSpeed1.Value = 24.9D
        Assert.Equal("0.00", f.txtRate1.Text)
        f.numSpeed1.Value = 25
        Assert.Equal("1.00", f.txtRate1.Text)
        f.numSpeed1.Value = 1000
        Assert.Equal("7.00", f.txtRate1.Text)
        ' Hours scale the tier: 1 * 12 / 24. A slot is worth 3.
        f.numSpeed1.Value = 25
        f.numHours1.Value = 12
        f.numSlots.Value = 2
        Assert.Equal("0.50", f.txtRate1.Text)
        Assert.Equal("6", f.txtRateAdopt.Text)
        Assert.Equal("6.50", f.txtTotalRate.Text)
        ' One star at a time: Tri-star (3) replaces Gold (1); Twin adds 2.
        f.chkGold.Checked = True
        Assert.Equal("7.50", f.txtTotalRate.Text)
        f.chkTriStar.Checked = True
        Assert.False(f.chkGold.Checked)
        f.chkTwin.Checked = True
        Assert.Equal("11.50", f.txtTotalRate.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClearResetsPerksAndServersButKeepsAwards()
        ResetSettings()
        Dim f As New frmHath()
        f.Show()
        f.chkParadiseLost.Checked = True
        f.numSpeed1.Value = 1000
        f.numHours1.Value = 24
        f.chkTwin.Checked = True
        Using boxes As New MessageBoxAnswerer(DialogResult.No, DialogResult.Yes)
            f.btnClear.PerformClick()
            Assert.Equal("12,000", f.txtDesiredHath.Text)
            f.btnClear.PerformClick()
            Assert.Equal(2, boxes.Seen.Count)
        End Using
        Assert.False(f.chkParadiseLost.Checked)
        Assert.Equal(0D, f.numSpeed1.Value)
        Assert.Equal("", f.txtDesiredHath.Text)
        Assert.Equal("2.00", f.txtTotalRate.Text)
        f.chkFrugality.Checked = True
        Assert.Equal("300", f.txtDesiredHath.Text)
        f.Close()
    End Sub

End Class
