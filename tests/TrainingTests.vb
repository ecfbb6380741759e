Public Class TrainingTests

    <Fact>
    Public Sub RowCostsTotalsAndRemainingFunds()
        ResetSettings()
        Dim f As New frmTraining()
        f.Show()
        f.numCurrentFunds.Value = 3000
        ' Adept Learner 0 -> 2: 50^1 = 50, then 60^1.002417108 = 60.6 -> 61; 111 credits, 1 hour a level.
        f.numAdeptDes.Value = 2
        ' Ability Boost 0 -> 3, each step rounded on its own: 500 + 612.16 + 729.37 -> 500 + 612 +
        ' 729 = 1841 (rounding the sum would give 1842); 8 hours a level.
        f.numAbilityDes.Value = 3
        Assert.Equal("111", f.txtAdeptCost.Text)
        Assert.Equal("2", f.txtAdeptTime.Text)
        Assert.Equal("1,841", f.txtAbilityCost.Text)
        Assert.Equal("24", f.txtAbilityTime.Text)
        Assert.Equal("1,952", f.txtCostTotal.Text)
        Assert.Equal("26", f.txtTimeTotal.Text)
        Assert.Equal("1,048", f.txtRemainingFunds.Text)
        ' Misc Posting 0 -> 2 takes 1 hour a level.
        f.numMiscDes.Value = 2
        Assert.Equal("2", f.txtMiscTime.Text)
        Assert.Equal("28", f.txtTimeTotal.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CreditPerkDiscountRoundsEachStep()
        ResetSettings()
        ' Frugality (perk 2) takes 4% off each step before it is rounded: Karma Amp 96 + 120 = 216;
        ' Adept 48 + round(58.17) = 106.
        EH_Calculator.My.Settings.creditPerk = 2
        Dim f As New frmTraining()
        f.Show()
        f.numKAmpDes.Value = 2
        f.numAdeptDes.Value = 2
        Assert.Equal("216", f.txtKAmpCost.Text)
        Assert.Equal("106", f.txtAdeptCost.Text)
        ' Funds below the cost leave a negative remainder.
        f.numCurrentFunds.Value = 100
        Assert.Equal("-222", f.txtRemainingFunds.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CurrentAboveDesiredPullsDesiredUpRowAndMainClear()
        ResetSettings()
        Dim f As New frmTraining()
        f.Show()
        f.numAdeptDes.Value = 2
        f.numAdeptCur.Value = 5
        Assert.Equal(5D, f.numAdeptDes.Value)
        Assert.Equal("", f.txtAdeptCost.Text)
        ' Lowering desired below current is pulled back up too.
        f.numAdeptDes.Value = 3
        Assert.Equal(5D, f.numAdeptDes.Value)
        f.numAdeptDes.Value = 6
        ' Only step 5 is charged: (50 + 5 * 10)^(1 + 5 * 0.002417108) = 105.7 -> 106.
        Assert.Equal("106", f.txtAdeptCost.Text)
        f.btnClearAL.PerformClick()
        Assert.Equal(0D, f.numAdeptCur.Value + f.numAdeptDes.Value)
        Assert.Equal("", f.txtAdeptCost.Text)
        Assert.Equal("", f.txtCostTotal.Text)
        ' The main Clear, once confirmed, resets every row, Assimilator and Spelunker included.
        f.numCurrentFunds.Value = 100000
        f.numAssimilatorDes.Value = 2
        f.numSpelunkerDes.Value = 1
        Using boxes As New MessageBoxAnswerer(DialogResult.Yes)
            f.btnClear.PerformClick()
        End Using
        Assert.Equal(0D, f.numAssimilatorDes.Value + f.numSpelunkerDes.Value)
        Assert.Equal("", f.txtAssimilatorCost.Text & f.txtSpelunkerCost.Text)
        Assert.Equal("100,000", f.txtRemainingFunds.Text)
        f.Close()
    End Sub

End Class
