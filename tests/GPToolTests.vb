Public Class GPToolTests

    Private Shared Function Calculate(f As frmGPTool, mode As RadioButton, input As String, rate As String, perk As Integer) As String
        mode.Checked = True
        f.txtInput.Text = input
        f.txtGPrate.Text = rate
        f.cboCreditPerk.SelectedIndex = perk
        f.btnCalculate.PerformClick()
        Return f.txtOut.Text
    End Function

    <Fact>
    Public Sub GPToCreditsWithCreditPerk()
        ResetSettings()
        Dim f As New frmGPTool()
        f.Show()
        ' 1000 GP / rate 2 * (1 + 2% Frugality) = 510.
        Assert.Equal("510", Calculate(f, f.rdoGP, "1000", "2", 2))
        Assert.Equal("2%", f.txtBonus.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ModesFormatAndPerkIndex()
        ResetSettings()
        Dim f As New frmGPTool()
        f.Show()
        ' Credits to GP: 1020 / 1.02 * 2 = 2000; Format groups the thousands, and unticked drops it.
        f.chkFormat.Checked = True
        Assert.Equal("2,000", Calculate(f, f.rdoCredits, "1020", "2", 2))
        f.chkFormat.Checked = False
        Assert.Equal("2000", f.txtOut.Text)
        ' Base direct: 1000 * 1.08 (Short Seller) = 1080; the rate is not read, so "x" passes.
        Assert.Equal("1080", Calculate(f, f.rdoBase, "1000", "x", 5))
        ' Base inverse: 1000 / 1.1 (Golden Handshake) = 909.09, shown as 909.
        Assert.Equal("909", Calculate(f, f.rdoBase2, "1000", "", 6))
        ' No perk selected: no bonus, and the box falls back to None.
        Assert.Equal("1000", Calculate(f, f.rdoBase, "1000", "", -1))
        Assert.Equal(0, f.cboCreditPerk.SelectedIndex)
        Assert.Equal("0%", f.txtBonus.Text)
        ' Closing stores the perk, unless the profile is locked.
        f.cboCreditPerk.SelectedIndex = 4
        mMain.mblnSaveLock = True
        f.Close()
        Assert.Equal(0, EH_Calculator.My.Settings.creditPerk)
        mMain.mblnSaveLock = False
        f = New frmGPTool()
        f.Show()
        Assert.Equal(0, f.cboCreditPerk.SelectedIndex)
        f.cboCreditPerk.SelectedIndex = 4
        f.Close()
        Assert.Equal(4, EH_Calculator.My.Settings.creditPerk)
    End Sub

    <Fact>
    Public Sub InputChecksWriteNoResult()
        ResetSettings()
        Dim f As New frmGPTool()
        f.Show()
        Using boxes As New MessageBoxAnswerer()
            Assert.Equal("0", Calculate(f, f.rdoGP, "abc", "2", 0))
            Assert.Equal("0", Calculate(f, f.rdoGP, "1000", "0", 0))
            Assert.Equal("0", Calculate(f, f.rdoGP, "0", "2", 0))
            Assert.Equal("0", Calculate(f, f.rdoCredits, "1000", "two", 0))
            Assert.Equal({"GP must be a number!", "GP Rate must be greater than 0", "GP must be greater than 0", "GP Rate must be a positive decimal!"}, boxes.Seen)
        End Using
        f.Close()
    End Sub

End Class
