Public Class RegenTests

    <Fact>
    Public Sub CountdownArmsAndFullChargeCancelsTheMainWindowNotice()
        ResetSettings()
        EH_Calculator.My.Settings.numPower = 1000
        EH_Calculator.My.Settings.currentPower = 100
        EH_Calculator.My.Settings.regenLevel = 4
        Dim main As frmMain = mMain.frmMainInstance
        Dim f As New frmRegen()
        f.Show()
        f.btnCalc.PerformClick()
        ' Base 1000 * 0.25% = 2.5 > 0.5, so the rate is round(1 + 4 * 2.5) = 11.
        Assert.Equal("Regen Rate: 11", f.ToolTips.GetToolTip(f.progressBar))
        ' 900 short at 11 a tick takes 82 ticks (81 give only 891): 81 ticks of 10 minutes after
        ' the next tick, which is at most 10 minutes away: 13 hours and 30 to 40 minutes.
        Assert.StartsWith("13 Hour(s), ", f.txtTime.Text)
        Assert.InRange(CDbl(f.txtTime.Text.Split(" "c)(2)), 30, 40)
        Assert.True(main.PowerRegenTimer.Enabled)
        f.numCurrent.Value = 1000
        f.btnCalc.PerformClick()
        Assert.Equal("Full Charge", f.txtTime.Text)
        Assert.False(main.PowerRegenTimer.Enabled)

        ' Started again, the notice is armed for the finalTick that closing saves.
        f.numCurrent.Value = 100
        f.btnCalc.PerformClick()
        f.Close()
        Dim armedFor = PrivateField(main, "datePowerRegen").GetValue(main)
        Assert.Equal(EH_Calculator.My.Settings.finalTick, armedFor)
        main.checkForPowerRegen(False, Nothing)
    End Sub

End Class
