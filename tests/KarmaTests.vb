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
        f = New frmKarma()
        f.Show()
        Assert.Equal("7", f.txtKt.Text)
        Assert.Equal("Karma Tier 7", f.lblKtName.Text)
        Assert.Equal("", f.txtPower.Text)
        f.Close()
    End Sub

End Class
