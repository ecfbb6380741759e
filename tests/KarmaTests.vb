Public Class KarmaTests

    <Fact>
    Public Sub TierFromResourcesOrUnsetDate()
        ResetSettings()
        ' Ratio 20000 / 2500 = 8 with 20000 positive: tier 14 needs 25000, so tier 13.
        EH_Calculator.My.Settings.dateReg = New Date(2010, 1, 1)
        EH_Calculator.My.Settings.posKarma = 20000
        EH_Calculator.My.Settings.negKarma = 2500
        Dim f As New frmKarma()
        f.Show()
        Assert.Equal("13", f.txtKt.Text)
        Assert.Equal("Karma Tier 13", f.lblKtName.Text)
        Assert.Same(EH_Calculator.My.Resources.karma_lv_13.GetType(), f.picKarmaBar.Image.GetType())
        f.Close()

        ' The default date (1 January 2005) reads as not set: tier 7 without calculating.
        ResetSettings()
        EH_Calculator.My.Settings.numPower = 42
        f = New frmKarma()
        f.Show()
        Assert.Equal("7", f.txtKt.Text)
        Assert.Equal("Karma Tier 7", f.lblKtName.Text)
        Assert.Equal("", f.txtPower.Text)
        f.Close()
        ' No power was calculated, so Power Regen and HV Statistics still open on the stored one.
        Dim regen As New frmRegen()
        regen.Show()
        Assert.Equal(42D, regen.numMax.Value)
        regen.Close()
        Dim stats As New frmHVStat()
        stats.Show()
        Assert.Equal(42D, stats.numPower.Value)
        stats.Close()
    End Sub

    Private Shared Function Calculate(f As frmKarma, pos As Integer, neg As Integer, seconds As Integer, posts As Integer) As String
        f.numPos.Value = pos
        f.numNeg.Value = neg
        f.numPosts.Value = posts
        f.dateToday.Value = EH_Calculator.My.Settings.dateReg.AddSeconds(seconds)
        f.btnCalculate.PerformClick()
        Return f.txtKt.Text & " " & f.txtPower.Text & " " & f.txtExpungePower.Text
    End Function

    <Fact>
    Public Sub TiersPowerAndExpunge()
        ResetSettings()
        EH_Calculator.My.Settings.dateReg = New Date(2010, 1, 1)
        Dim f As New frmKarma()
        f.Show()
        ' Negative tiers need both the ratio and the count: -7 with 70000 is tier 1 (multiplier
        ' 0, power 0, expunge 0); -7 with 3500 is tier 3; -7 with 700 is tier 5.
        Assert.Equal("1 0 0", Calculate(f, 10000, 70000, 0, 0))
        Assert.Equal("3", Calculate(f, 500, 3500, 0, 0).Split(" "c)(0))
        Assert.Equal("5", Calculate(f, 100, 700, 0, 0).Split(" "c)(0))
        Assert.Equal("-7.0", f.txtPNRatio.Text)
        ' Equal karma is ratio 1, tier 7, multiplier 1. One per 3,153,600 seconds: 1 + 9 = 10,
        ' expunge 4 (10 is below the 11 of index 5).
        Assert.Equal("7 10 4", Calculate(f, 100, 100, 9 * 3153600, 0))
        ' 1 + 11.9960001 = 12.9960001: rounded to 13.00 before the floor, so 13, not 12.
        Assert.Equal("7 13 5", Calculate(f, 100, 100, 37830586, 0))
        Assert.Equal("13.00", f.ToolTips.GetToolTip(f.txtPower))
        ' One per 500 posts: 1 + 8531 is the last table entry (35); one less is 34.
        Assert.Equal("7 8531 34", Calculate(f, 100, 100, 0, 8530 * 500))
        Assert.Equal("7 8532 35", Calculate(f, 100, 100, 0, 8531 * 500))
        Assert.Equal("7 9000 35", Calculate(f, 100, 100, 0, 8999 * 500))
        f.Close()
    End Sub

    <Fact>
    Public Sub MultiplierStarsAndFutureRegistration()
        ResetSettings()
        EH_Calculator.My.Settings.dateReg = New Date(2010, 1, 1)
        Dim f As New frmKarma()
        f.Show()
        ' Tier 13 gives (13 - 1) / 6 = 2; Red, Orange and Black add up to 1.39: 2.78.
        f.chkRed.Checked = True
        f.chkOrange.Checked = True
        f.chkBlack.Checked = True
        Calculate(f, 20000, 2500, 0, 0)
        Assert.Equal("2.78", f.txtMultiplier.Text)
        ' Stars exclude each other: Catgirl (3) replaces Gold, 2 * (1.39 + 3) = 8.78.
        f.chkGold.Checked = True
        f.chkCatgirl.Checked = True
        Assert.False(f.chkGold.Checked)
        Calculate(f, 20000, 2500, 0, 0)
        Assert.Equal("8.78", f.txtMultiplier.Text)
        ' A registration after "today" is refused and the results stay.
        Using boxes As New MessageBoxAnswerer()
            Calculate(f, 100, 100, -60, 0)
            Assert.Equal({"You cannot be registered in the future! Please fix your date registered."}, boxes.Seen)
        End Using
        Assert.Equal("13", f.txtKt.Text)
        f.Close()
    End Sub

End Class
