Public Class HVStatTests

    ''' <summary>Level 10, power 7, STR 100, DEX 50, AGI 60, END 200, INT 40, WIS 20.</summary>
    Private Shared Function Open() As frmHVStat
        ResetSettings()
        Dim f As New frmHVStat()
        f.Show()
        f.numLevel.Value = 10
        f.numPower.Value = 7
        f.numSTR.Value = 100
        f.numDEX.Value = 50
        f.numAGI.Value = 60
        f.numEND.Value = 200
        f.numINT.Value = 40
        f.numWIS.Value = 20
        Return f
    End Function

    <Fact>
    Public Sub DerivedStatsFromAttributesAndLevel()
        Dim f = Open()
        ' HP 50 + 5*10 + 100 + 4*200 = 1000; MP 20 + 40/4 + 20*3/4 = 45; SP 1 + 7/7 + 470/10 = 49.
        Assert.Equal({"1000", "45", "49"}, {f.lblBaseHP.Text, f.lblBaseMP.Text, f.lblBaseSP.Text})
        ' Hit 100 - 20 * 0.95 * 0.97 = 81.57; magic hit 100 - 20 * 0.98 * 0.98 = 80.79.
        Assert.Equal("81.57%", f.lblAttackHitChance.Text)
        Assert.Equal("80.79%", f.lblMagicHitChance.Text)
        ' Crit 100 - 95 * 0.98 * 0.988 = 8.02; magic crit 100 - 95 * 0.984 * 0.996 = 6.89.
        Assert.Equal("8.02%", f.lblAttackCritChance.Text)
        Assert.Equal("6.89%", f.lblMagicCritChance.Text)
        ' Shield 100 - 100 * 0.86 * 0.96 = 17.44; barrier 100 - 100 * 0.86 * 0.992 = 14.69.
        Assert.Equal("17.44%", f.lblShieldRating.Text)
        Assert.Equal("14.69%", f.lblBarrierRating.Text)
        Assert.Equal("162.5", f.lblAttackRating.Text)
        ' Regen 20 + 200/5 = 60, 5 + 20/25 = 5.8, 1 + 470/600 = 1.78; action 100 + 60/3 = 120.
        Assert.Equal({"60.00", "5.80", "1.78"}, {f.lblHealthRegen.Text, f.lblMagicRegen.Text, f.lblSpiritRegen.Text})
        Assert.Equal("120", f.lblActionSpeed.Text)
        ' Attributes cannot go below zero: -100 plus cancels STR to 0 but not further.
        f.numSTRPlus.Minimum = -1000
        f.numSTRPlus.Value = -200
        Assert.Equal("900", f.lblBaseHP.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AurasFromSettingsAndProfileButtonRecalculates()
        Dim f = Open()
        EH_Calculator.My.Settings.blackAuraChecked = True
        EH_Calculator.My.Settings.rainbowAuraChecked = True
        EH_Calculator.My.Settings.goldAuraChecked = True
        f.numHPTank.Value = 5
        ' Tanks add 3% a level: 1000 * 1.15 = 1150. Black aura: MP 45 * 1.1 = 49.5. Rainbow and a
        ' star each add 0.5 to the regen bonus: 20 + 40 * 2 = 100.
        Assert.Equal("1150", f.lblHealthPoints.Text)
        Assert.Equal("49.5", f.lblMagicPoints.Text)
        Assert.Equal("100.00", f.lblHealthRegen.Text)
        ' Ticking White in the profile and saving: the totals are worked out again, 1150 * 1.1.
        Using profile As New WhenOpen(Of frmProfile)(Sub(p)
                                                        p.chkWhite.Checked = True
                                                        p.btnSave.PerformClick()
                                                    End Sub)
            f.btnProfile.PerformClick()
        End Using
        Assert.Equal("1265", f.lblHealthPoints.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TanksItemsGemsAndFunFacts()
        Dim f = Open()
        f.numHPTank.Value = 5
        f.numOCTank.Value = 5
        Assert.Equal("110%", f.lblOvercharge.Text)
        ' Items use the base: lesser HP 10% instant and 10% a turn of 1000; elixir 100% and 30%.
        Assert.Equal("100 Instant, 100/turn", f.lblLesserHPPotion.Text)
        Assert.Equal("1000 Instant, 300/turn", f.lblElixirHP.Text)
        ' Average MP 45 * 0.1 = 4.5 and SP 49 * 0.1 = 4.9, both rounded up.
        Assert.Equal("5", f.lblAverageMPPotion.Text)
        Assert.Equal("5", f.lblAverageSPPotion.Text)
        ' Gems: all of HP, half of MP (22.5) and a quarter of SP (12.25), rounded up.
        Assert.Equal({"1000", "23", "13"}, {f.lblGemHP.Text, f.lblGemMP.Text, f.lblGemSP.Text})
        ' Regen times: 1150 / 60 = 19.2 -> 20m, 45 / 5.8 = 7.8 -> 8m, 49 / 1.78 = 27.5 -> 28m.
        Assert.Equal({"20m", "8m", "28m"}, {f.lblHPRegenTime.Text, f.lblMPRegenTime.Text, f.lblSPRegenTime.Text})
        ' Absorb 3: 45 * 5% * 1.25 = 2.8 to 45 * 10% * 1.25 = 5.6.
        f.numAbsorb.Value = 3
        Assert.Equal("3 - 6 MP", f.lblAbsorb.Text)
        ' Spark of Life 1 is a flat 1 HP; 2 is 15% of 1150 = 172.5 -> 173, for floor(49 / 2) SP.
        f.numSparkofLife.Value = 1
        Assert.Equal("1 HP for 24 SP", f.lblSparkofLife.Text)
        f.numSparkofLife.Value = 2
        Assert.Equal("173 HP for 24 SP", f.lblSparkofLife.Text)
        ' Battle regen a turn: 5.8 / 15 and 1.78 / 30.
        Assert.Equal({"0.39", "0.06"}, {f.lblMPRegenTurn.Text, f.lblSPRegenTurn.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub AvoidanceProficienciesAndSpells()
        Dim f = Open()
        ' Mob hit 75, evade 10, parry 20: 100 - 75 * 0.9 * 0.8 = 46; magic (no parry) 32.5.
        f.numEvade.Value = 10
        f.numParry.Value = 20
        Assert.Equal("46.00%", f.lblAvoidancePhysical.Text)
        Assert.Equal("32.50%", f.lblAvoidanceMagical.Text)
        ' Shadow Veil 1 with supportive proficiency 150: avoidance 5 + 15 = 20 comes off the hit
        ' chance first: 100 - 55 * 0.72 = 60.4.
        f.numSupportiveProficiency.Value = 150
        f.numShadowVeil.Value = 1
        Assert.Equal(20D, f.numShadowVeilAvoidance.Value)
        Assert.Equal("60.40%", f.lblAvoidancePhysicalWithShadow.Text)
        Assert.Equal("150.00", f.lblSupportiveProficiencyAdjusted.Text)
        ' A mob hit chance above 100% is capped at 100: 100 - 100 * 0.72 = 28.
        f.numMobHitChancePhysical.Value = 150
        Assert.Equal("28.00%", f.lblAvoidancePhysical.Text)
        ' Regen with curative proficiency 20: ceil(1000 * 5.4%) = 54 HP for round(12) turns.
        f.numCurativeProficiency.Value = 20
        Assert.Equal("54 HP/turn", f.lblRegenI.Text)
        Assert.Equal("648 HP over 12 turns", f.ToolTips.GetToolTip(f.lblRegenI))
        Assert.Equal("72 HP/turn", f.lblRegenII.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub FightingChancesAndTheirCaps()
        Dim f = Open()
        ' 5 + 0.02 * (100 + 200); 10 + 0.04 * (100 + 50); 40 + 4 + 1; 20 + 2.4 + 1; 10 + 0.8 + 0.8.
        Assert.Equal({"11.00%", "16.00%", "45.00%", "23.40%", "11.60%"}, {f.lblOverwhelmingStrikesChance.Text, f.lblCounterAttackChance.Text, f.lblDominoStrikeChance.Text, f.lblOffhandStrikeChance.Text, f.lblCoalescedManaChance.Text})
        ' Shield proficiency 100 scales the counter attack terms by 1.5: 10 + 6 * 1.5 = 19.
        f.numShieldProficiency.Value = 100
        Assert.Equal("19.00%", f.lblCounterAttackChance.Text)
        ' STR 1000 reaches each cap: 25, 50 and 80.
        f.numSTR.Value = 1000
        Assert.Equal({"25.00%", "50.00%", "80.00%"}, {f.lblOverwhelmingStrikesChance.Text, f.lblCounterAttackChance.Text, f.lblDominoStrikeChance.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub InnateArcanaLimitedByLevelAndUpkeep()
        Dim f = Open()
        f.numHaste.Value = 3
        Assert.Equal("N/A", f.lblInnateUpkeep.Text)
        ' Arcana level 1 allows one box: the second is unticked again.
        f.numInnateAcaneLvl.Value = 1
        f.chkInnateProtection.Checked = True
        f.chkInnateHaste.Checked = True
        Assert.False(f.chkInnateHaste.Checked)
        ' Protection: ceil(10 * 25%) = 3 MP over 15 turns = 0.2.
        Assert.Equal("0.20 MP/turn", f.lblInnateUpkeep.Text)
        ' Level 2: Haste 3 adds ceil(10 * 30%) = 3 over 10 * 1.5 turns = 0.2; (0.2 + 0.2) * 0.85 =
        ' 0.34. Battle regen 0.387 covers it: actual 0, bonus 0.05.
        f.numInnateAcaneLvl.Value = 2
        f.chkInnateHaste.Checked = True
        Assert.Equal("0.34 MP/turn", f.lblInnateUpkeep.Text)
        Assert.Equal("0.00 MP/turn", f.lblInnateUpkeepActual.Text)
        Assert.Equal("0.05", f.lblMPRegenTurnActual.Text)
        ' An untrained skill adds nothing: 0.2 * 0.85.
        f.numHaste.Value = 0
        Assert.Equal("0.17 MP/turn", f.lblInnateUpkeep.Text)
        ' Level 0 unticks every box.
        f.numInnateAcaneLvl.Value = 0
        Assert.False(f.chkInnateProtection.Checked Or f.chkInnateHaste.Checked)
        Assert.Equal("N/A", f.lblInnateUpkeep.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClearResetsInputsAndResults()
        Dim f = Open()
        f.numAbsorb.Value = 3
        f.numEvade.Value = 10
        f.btnClear.PerformClick()
        Assert.Equal(0D, f.numSTR.Value + f.numLevel.Value + f.numEvade.Value)
        Assert.Equal(1D, f.numPower.Value)
        Assert.Equal(75D, f.numMobHitChancePhysical.Value)
        Assert.Equal({"0.00", "0.00", "NA", "NA", "N/A"}, {f.lblBaseHP.Text, f.lblHealthPoints.Text, f.lblAbsorb.Text, f.lblAvoidancePhysical.Text, f.lblElementalProficiencyAdjusted.Text})
        f.Close()
    End Sub

End Class
