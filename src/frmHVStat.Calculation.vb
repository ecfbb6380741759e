' Turns level, attribute, tank and aura inputs into derived character stats and writes them to
' labels and tooltips on this form. A value-changed handler usually calls UpdateStats, which
' stores its results in form-level fields such as dblHPBase, dblHealth and dblMagic and then calls
' UpdateFunFacts. UpdateFunFacts stores the per-turn battle regen values and calls
' UpdateInnateArcanaUpkeep, which reads those values together with dblProficiency as filled by
' UpdateProficiencies. Control arrays such as HPITEMLABELS and INNATEARCANACHECKBOXES are built on
' demand by InitializeControlArrays, guarded by blnControlsAssigned, before any method indexes
' them. Avoidance and Shadow Veil figures are refreshed by their own handlers, and Clear resets
' inputs first and output labels afterwards.
Partial Public Class frmHVStat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Full recalculation from the current inputs. It sets the shared dbl* stat fields that
    ''' UpdateFunFacts, UpdateInnateArcanaUpkeep and CalculateRegen read later, so it has to run
    ''' before them whenever inputs change.
    ''' </summary>
    Private Sub UpdateStats()
        Dim HPItem, HPItemInstant, HPItemTurn, HPTurn, HPCap As Double
        Dim MPItem, MPItemTurn, MPTurn, MPCap As Double
        Dim SPItem, SPItemTurn, SPTurn, SPCap As Double
        Dim tempHPCeiling, tempMPCeiling, tempSPCeiling As Integer
        Dim HPStat, MPStat, SPStat As Integer
        Dim aaStrength, aaDexterity, aaAgility, aaEndurance, aaInteligence, aaWisdom As Integer
        Dim aaHPTank, aaMPTank, aaSPTank, aaOCTank As Integer
        Dim aaLevel As Integer
        Dim aaPower As Integer
        Dim expBonus As Double

        Dim i As Integer

        'assign values to various stuff
        aaLevel = CType(numLevel.Value, Integer)
        ' Each effective attribute below is the sum of three inputs: base, plus and snowflake.
        ' CType from Decimal to Integer rounds rather than truncates.
        aaPower = CType(numPower.Value, Integer)
        'primary attributes
        aaStrength = CType(numSTR.Value + numSTRPlus.Value + numSnowflakeSTR.Value, Integer)
        aaDexterity = CType(numDEX.Value + numDEXPlus.Value + numSnowflakeDEX.Value, Integer)
        aaAgility = CType(numAGI.Value + numAGIPlus.Value + numSnowflakeAGI.Value, Integer)
        aaEndurance = CType(numEND.Value + numENDPlus.Value + numSnowflakeEND.Value, Integer)
        aaInteligence = CType(numINT.Value + numINTPlus.Value + numSnowflakeINT.Value, Integer)
        aaWisdom = CType(numWIS.Value + numWISPlus.Value + numSnowflakeWIS.Value, Integer)
        'tanks
        aaHPTank = CType(numHPTank.Value, Integer)
        aaMPTank = CType(numMPTank.Value, Integer)
        aaSPTank = CType(numSPTank.Value, Integer)
        aaOCTank = CType(numOCTank.Value, Integer) 'don't think anyone else uses this...

        'no negative primary attributes
        If aaStrength < 0 Then
            ' Negative effective attributes are floored at 0 so that no formula below is fed a
            ' negative attribute. With zero attributes, hit chances bottom out at exactly 80 and
            ' crit chances at 5.
            aaStrength = 0
        End If
        If aaDexterity < 0 Then
            aaDexterity = 0
        End If
        If aaAgility < 0 Then
            aaAgility = 0
        End If
        If aaEndurance < 0 Then
            aaEndurance = 0
        End If
        If aaInteligence < 0 Then
            aaInteligence = 0
        End If
        If aaWisdom < 0 Then
            aaWisdom = 0
        End If

        ' expBonus is 1, 1.5 or 2. The rainbow aura adds 0.5, and any one or more of the other
        ' listed auras add a single further 0.5, because those flags are joined with Or rather
        ' than counted.
        expBonus = 1
        If My.Settings.rainbowAuraChecked = True Then
            expBonus += 0.5
        End If
        If My.Settings.goldAuraChecked = True Or My.Settings.triAuraChecked = True Or My.Settings.quintAuraChecked = True Or My.Settings.septuaAuraChecked = True Or My.Settings.catgirlAuraChecked = True Then
            expBonus += 0.5
        End If

        'calculate HP, MP, SP base
        dblHPBase = 50 + aaLevel * 5 + aaStrength + aaEndurance * 4
        ' Worked example: level 10, STR 20 and END 30 give an HP base of 50 + 50 + 20 + 120 = 240.
        ' Level 10, INT 20 and WIS 40 give an MP base of 20 + 5 + 30 = 55.
        dblMPBase = (10 + aaLevel) + aaInteligence * 0.25 + aaWisdom * 0.75
        ' The / operator yields a Double, so power 7 with an attribute sum of 100 gives 1 + 1 + 10
        ' = 12 with no integer truncation.
        dblSPBase = 1 + aaPower / 7 + (aaStrength + aaDexterity + aaAgility + aaEndurance + aaInteligence + aaWisdom) / 10


        ' Tanks scale the base linearly by the constant per tank. With zero tanks the maximum
        ' equals the base, and the aura multipliers further down are applied on top of this
        ' figure.
        dblHealth = dblHPBase * (1 + HPTANK * aaHPTank)
        'Magic Tank does not receive the CAB increase for Mana because it is used as part of normal gameplay
        '(Unless there is an asscos I'm aware of with wisdom tanking this is the only thing that uses magic tank)
        dblMagic = dblMPBase * (1 + MPTANK * aaMPTank)
        dblSpirit = dblSPBase * (1 + SPTANK * aaSPTank)
        ' Overcharge starts at 100 and grows only with the OC tank count; no attribute feeds into
        ' it.
        dblOverCharge = 100 * (1 + OCTANK * aaOCTank)

        'calculate Hit, Crit for both
        dblAttackHit = 100 - 20 * (1 - aaDexterity / 10 / 100) * (1 - aaAgility / 20 / 100)
        ' Each factor shrinks toward zero as its attribute rises, so hit chance runs from 80
        ' toward 100. For example, DEX 100 and AGI 100 give 100 - 20 * 0.9 * 0.95 = 82.9 for
        ' attack hit.
        dblMagicHit = 100 - 20 * (1 - aaWisdom / 10 / 100) * (1 - aaInteligence / 20 / 100)
        ' Crit uses the same shape with a 95 scale, so it starts at 5 when both attributes are 0.
        dblAttackCrit = 100 - 95 * (1 - aaDexterity / 25 / 100) * (1 - aaAgility / 50 / 100)
        dblMagicCrit = 100 - 95 * (1 - aaInteligence / 25 / 100) * (1 - aaWisdom / 50 / 100)

        'calculate Physical, Magical Rating
        dblAttackRating = aaStrength * 1.25 + aaDexterity * 0.75
        ' Math.Max floors each factor, at 0.1 for endurance once END is about 1286 or more, and at
        ' 0.5 for strength once STR is 1250 or more. Shield therefore tops out at 100 - 100 * 0.1
        ' * 0.5 = 95. With END 100 and STR 100 it is 100 - 93 * 0.96 = 10.72.
        dblShield = 100 - 100 * Math.Max(1 - aaEndurance * 0.0007, 0.1) * Math.Max(1 - aaStrength * 0.0004, 0.5)
        dblMagicRating = aaInteligence * 1.25 + aaWisdom * 0.75
        dblBarrier = 100 - 100 * Math.Max(1 - aaEndurance * 0.0007, 0.1) * Math.Max(1 - aaWisdom * 0.0004, 0.5)

        'calculate HP, MP, SP Regen
        dblHealthRegen = 20 + aaEndurance / 05 * expBonus
        ' Operator precedence applies expBonus only to the attribute term and not to the flat
        ' part. For example, END 100 with expBonus 1.5 gives 20 + 20 * 1.5 = 50 for health regen,
        ' and WIS 100 with the same bonus gives 5 + 4 * 1.5 = 11 for magic regen.
        dblMagicRegen = 5 + aaWisdom / 25 * expBonus
        dblSpiritRegen = 1 + (aaStrength + aaDexterity + aaAgility + aaEndurance + aaInteligence + aaWisdom) / 600 * expBonus

        'calculate Action
        dblAction = 100 + aaAgility / 3

        ' The aura multipliers are applied after the tank scaling, so they act on the final
        ' maximum. The bases (dblHPBase, dblMPBase) are left unchanged, and those are what the
        ' item and gem amounts below are derived from.
        If My.Settings.whiteAuraChecked Then
            dblHealth *= 1.1
        End If

        If My.Settings.blackAuraChecked Then
            dblMagic *= 1.1
        End If
        '*************************************
        '***********NOW THE CREATIVE BIT**********' (which might not be active now, but was once)
        '*************************************
        If blnControlsAssigned = False Then
            ' HPITEMLABELS, MPITEMLABELS and SPITEMLABELS are filled by InitializeControlArrays,
            ' so this guard must come before the loops that index them.
            InitializeControlArrays()
        End If

        ' HPITEMS, HPITEMSINSTANT, HPITEMSTURNS and HPITEMLABELS are parallel arrays walked by the
        ' same index, so each must be at least as long as HPITEMS. Each item's per-turn heal is a
        ' fraction of the HP base, and the total adds the per-turn heal times its turns to the
        ' instant part.
        For i = 0 To HPITEMS.GetUpperBound(0)
            HPItem = dblHPBase * HPITEMS(i)
            HPItemInstant = dblHPBase * HPITEMSINSTANT(i)
            HPItemTurn = HPItem * HPITEMSTURNS(i)
            HPTurn = HPItemTurn + HPItemInstant
            ' HPCap expresses that total as a fraction of maximum health. It is formatted as a
            ' percentage in the tooltip, for example a 120 total against 480 max shows 25.00%.
            HPCap = HPTurn / dblHealth
            ' The label shows ceilings rounded up to whole points, while the tooltip keeps two
            ' decimals of the raw values.
            tempHPCeiling = CType(Math.Ceiling(HPItem), Integer)
            HPStat = CType(Math.Ceiling(HPItemInstant), Integer)
            HPITEMLABELS(i).Text = HPStat & " Instant, " & tempHPCeiling & "/turn"
            ToolTips.SetToolTip(HPITEMLABELS(i), HPItemInstant.ToString("0.00") & " instant, " & HPItem.ToString("0.00") & "/turn" & vbNewLine & "Total: " & HPTurn.ToString("0.00") & " (" & HPCap.ToString("0.00%") & " of Max HP)")
        Next
        ' MP and SP items have no instant part, so their total is simply the per-turn amount times
        ' the number of turns, measured against dblMagic or dblSpirit.
        For i = 0 To MPITEMS.GetUpperBound(0)
            MPItem = dblMPBase * MPITEMS(i)
            MPItemTurn = MPItem * MPITEMSTURNS(i)
            MPTurn = MPItemTurn
            MPCap = MPTurn / dblMagic
            tempMPCeiling = CType(Math.Ceiling(MPItem), Integer)
            MPStat = tempMPCeiling
            MPITEMLABELS(i).Text = MPStat.ToString
            ToolTips.SetToolTip(MPITEMLABELS(i), MPItem.ToString("0.00") & vbNewLine & "Total: " & MPTurn.ToString("0.00") & " (" & MPCap.ToString("0.00%") & " of Max MP)")
        Next
        For i = 0 To SPITEMS.GetUpperBound(0)
            SPItem = dblSPBase * SPITEMS(i)
            SPItemTurn = SPItem * SPITEMSTURNS(i)
            SPTurn = SPItemTurn
            SPCap = SPTurn / dblSpirit
            tempSPCeiling = CType(Math.Ceiling(SPItem), Integer)
            SPStat = tempSPCeiling
            SPITEMLABELS(i).Text = SPStat.ToString
            ToolTips.SetToolTip(SPITEMLABELS(i), SPItem.ToString("0.00") & vbNewLine & "Total: " & SPTurn.ToString("0.00") & " (" & SPCap.ToString("0.00%") & " of Max SP)")
        Next

        ''*************************************
        '*************OTHER GEMS**************' (1.5.4.0)
        ''*************************************
        HPItem = dblHPBase * HPGEM
        ' Gems use the plain base and the gem constant. The ceiling is turned into label text by
        ' implicit Double-to-String conversion.
        lblGemHP.Text = Math.Ceiling(HPItem)

        MPItem = dblMPBase * MPGEM
        lblGemMP.Text = Math.Ceiling(MPItem)

        SPItem = dblSPBase * SPGEM
        lblGemSP.Text = Math.Ceiling(SPItem)

        '*************************************
        '***********IS IT REALLY OVER?**********' no but seriously pantsu
        '*************************************
        lblBaseHP.Text = Math.Round(dblHPBase, 2) ' changed to hundredths
        ' Base labels round to two decimals with the default midpoint rule, while the maximums
        ' below round away from zero. Their tooltips show three fixed decimals of the unrounded
        ' value.
        lblBaseMP.Text = Math.Round(dblMPBase, 2) ' changed to hundredths
        lblBaseSP.Text = Math.Round(dblSPBase, 2) ' changed to hundredths
        lblHealthPoints.Text = Math.Round(dblHealth, 2, MidpointRounding.AwayFromZero)
        ToolTips.SetToolTip(lblHealthPoints, dblHealth.ToString("0.000"))
        lblMagicPoints.Text = Math.Round(dblMagic, 2, MidpointRounding.AwayFromZero)
        ToolTips.SetToolTip(lblMagicPoints, dblMagic.ToString("0.000"))
        lblSpiritPoints.Text = Math.Round(dblSpirit, 2, MidpointRounding.AwayFromZero)
        ToolTips.SetToolTip(lblSpiritPoints, dblSpirit.ToString("0.000"))
        ' The "0" format rounds overcharge to a whole percent.
        lblOvercharge.Text = dblOverCharge.ToString("0") & "%"
        lblAttackHitChance.Text = Math.Round(dblAttackHit, 2, MidpointRounding.AwayFromZero) & "%"
        ToolTips.SetToolTip(lblAttackHitChance, dblAttackHit.ToString("0.000"))
        lblMagicHitChance.Text = Math.Round(dblMagicHit, 2, MidpointRounding.AwayFromZero) & "%"
        ToolTips.SetToolTip(lblMagicHitChance, dblMagicHit.ToString("0.000"))
        lblAttackCritChance.Text = Math.Round(dblAttackCrit, 2, MidpointRounding.AwayFromZero) & "%"
        ToolTips.SetToolTip(lblAttackCritChance, dblAttackCrit.ToString("0.000"))
        lblMagicCritChance.Text = Math.Round(dblMagicCrit, 2, MidpointRounding.AwayFromZero) & "%"
        ToolTips.SetToolTip(lblMagicCritChance, dblMagicCrit.ToString("0.000"))
        ' Ratings and action speed are not percentages, so no percent sign is appended.
        lblAttackRating.Text = Math.Round(dblAttackRating, 2, MidpointRounding.AwayFromZero) 'no "percent" sign on any of the *nix special components, because they are not percents
        ToolTips.SetToolTip(lblAttackRating, dblAttackRating.ToString("0.000"))
        lblShieldRating.Text = Math.Round(dblShield, 2, MidpointRounding.AwayFromZero) & "%"
        ToolTips.SetToolTip(lblShieldRating, dblShield.ToString("0.000"))
        lblMagicRating.Text = Math.Round(dblMagicRating, 2, MidpointRounding.AwayFromZero) 'no "percent" sign on any of the *nix special components, because they are not percents
        ToolTips.SetToolTip(lblMagicRating, dblMagicRating.ToString("0.000"))
        lblBarrierRating.Text = Math.Round(dblBarrier, 2, MidpointRounding.AwayFromZero) & "%"
        ToolTips.SetToolTip(lblBarrierRating, dblBarrier.ToString("0.000"))
        lblHealthRegen.Text = dblHealthRegen.ToString("0.00")
        lblMagicRegen.Text = dblMagicRegen.ToString("0.00")
        lblSpiritRegen.Text = dblSpiritRegen.ToString("0.00")
        lblActionSpeed.Text = Math.Round(dblAction, 2, MidpointRounding.AwayFromZero) 'no "percent" sign on any of the *nix special components, because they are not percents
        ToolTips.SetToolTip(lblActionSpeed, dblAction.ToString("0.000"))

        ' The order matters: UpdateFunFacts reads the dblHealth, dblMagic, dblSpirit and regen
        ' fields that were set just above.
        UpdateFunFacts()
        UpdateFightingChance()

    End Sub

    ''' <summary>
    ''' Derives time-to-full regeneration, Absorb and Spark of Life amounts, and per-turn battle
    ''' regen from the stat fields. It ends by refreshing Innate Arcana upkeep, which depends on the
    ''' battle regen stored here.
    ''' </summary>
    Private Sub UpdateFunFacts()

        ' Each regen value is a divisor below, so a zero leaves every label here untouched. It
        ' also skips the battle regen update and the upkeep refresh.
        If dblHealthRegen = 0 Or dblMagicRegen = 0 Or dblSpiritRegen = 0 Then
            Exit Sub
        End If

        Dim HPRegenTime, MPRegenTime, SPRegenTime As Double
        Dim wholeMinutes As Long, hours, minutes As Integer
        Dim toolString As String

        ' Regen time is max divided by regen, and the h/m split treats it as minutes. For example,
        ' 125.4 gives 125 whole minutes, which is 2 hours, and Ceiling(125.4 - 120) = 6, so the
        ' label reads "2h 6m".
        HPRegenTime = dblHealth / dblHealthRegen
        ' Fix truncates toward zero before the integer division by 60. The leftover minutes are
        ' taken from the unrounded time, so partial minutes round up.
        wholeMinutes = Fix(HPRegenTime)
        hours = wholeMinutes \ 60
        minutes = Math.Ceiling(HPRegenTime - hours * 60)
        toolString = minutes.ToString & "m"
        If hours > 0 Then
            toolString = hours.ToString & "h " & toolString
        End If
        lblHPRegenTime.Text = toolString

        MPRegenTime = dblMagic / dblMagicRegen
        wholeMinutes = Fix(MPRegenTime)
        hours = wholeMinutes \ 60
        minutes = Math.Ceiling(MPRegenTime - hours * 60)
        toolString = minutes.ToString & "m"
        If hours > 0 Then
            toolString = hours.ToString & "h " & toolString
        End If
        lblMPRegenTime.Text = toolString

        SPRegenTime = dblSpirit / dblSpiritRegen
        wholeMinutes = Fix(SPRegenTime)
        hours = wholeMinutes \ 60
        minutes = Math.Ceiling(SPRegenTime - hours * 60)
        toolString = minutes.ToString & "m"
        If hours > 0 Then
            toolString = hours.ToString & "h " & toolString
        End If
        lblSPRegenTime.Text = toolString

        Dim intAbsorbLvl, intSparkOfLifeLvl As Integer
        Dim dblAbsorbPct, dblAbsorbPctMax As Double
        Dim dblAbsorb, dblAbsorbMax As Double

        Dim dblSparkLife, dblSparkLifeCost As Double

        ' Absorb scales with skill level by 12.5% per level above 1. A level of 0 or less shows
        ' NA.
        intAbsorbLvl = CType(numAbsorb.Value, Integer)

        If intAbsorbLvl > 0 Then

            ' Worked example: level 3 gives 0.05 * 1.25 = 0.0625 minimum and 0.125 maximum. With
            ' an MP base of 55 that is 3.44 to 6.88, which the label shows as "3 - 7 MP".
            dblAbsorbPct = 0.05 * (1 + 0.125 * (intAbsorbLvl - 1))

            dblAbsorbPctMax = 0.1 * (1 + 0.125 * (intAbsorbLvl - 1))

            dblAbsorb = dblMPBase * dblAbsorbPct
            dblAbsorbMax = dblMPBase * dblAbsorbPctMax

            ' This Math.Round overload takes no digit count, so both ends are rounded to whole MP,
            ' with halves going away from zero.
            lblAbsorb.Text = Math.Round(dblAbsorb, MidpointRounding.AwayFromZero) & " - " & Math.Round(dblAbsorbMax, MidpointRounding.AwayFromZero) & " MP"
            ToolTips.SetToolTip(lblAbsorb, dblAbsorb.ToString("0.00") & " - " & dblAbsorbMax.ToString("0.00") & " MP")

        Else

            lblAbsorb.Text = "NA"
            ToolTips.SetToolTip(lblAbsorb, "NA")

        End If

        intSparkOfLifeLvl = CType(numSparkofLife.Value, Integer)

        If intSparkOfLifeLvl > 0 Then

            ' Level 1 always restores exactly 1 HP. Higher levels take a fraction of the current
            ' maximum health from SPARKOFLIFEHP, indexed directly by level, so that table needs an
            ' entry for every reachable level.
            If intSparkOfLifeLvl = 1 Then
                dblSparkLife = 1
            Else
                dblSparkLife = dblHealth * SPARKOFLIFEHP(intSparkOfLifeLvl)
            End If

            ' The SP cost comes from the SP base rather than the maximum. The label floors it,
            ' while the tooltip keeps two decimals.
            dblSparkLifeCost = dblSPBase * SPARKOFLIFESPCOST

            lblSparkofLife.Text = Math.Round(dblSparkLife, MidpointRounding.AwayFromZero) & " HP for " & Math.Floor(dblSparkLifeCost) & " SP"
            ToolTips.SetToolTip(lblSparkofLife, dblSparkLife.ToString("0.00") & " HP for " & dblSparkLifeCost.ToString("0.00") & " SP")

        Else

            lblSparkofLife.Text = "NA"
            ToolTips.SetToolTip(lblSparkofLife, "NA")

        End If

        ' HP battle regen is fixed at 0 per turn. MP and SP per turn are the out-of-battle regen
        ' divided by 15 and 30, for example 11 MP regen gives 0.73 MP per turn.
        dblHPBattleRegen = 0.0 'It's basic regen * 3 (simplified to 0)
        ' The "0.##" format drops trailing zeros, so 0 shows as "0" and 0.5 as "0.5".
        lblHPRegenTurn.Text = dblHPBattleRegen.ToString("0.##") ' similar to regen item rounding
        dblMPBattleRegen = dblMagicRegen / 15
        lblMPRegenTurn.Text = dblMPBattleRegen.ToString("0.##") ' similar to regen item rounding
        dblSPBattleRegen = dblSpiritRegen / 30
        lblSPRegenTurn.Text = dblSPBattleRegen.ToString("0.##") ' similar to regen item rounding

        ' UpdateInnateArcanaUpkeep subtracts dblMPBattleRegen, so it is called only after that
        ' field has been refreshed above.
        UpdateInnateArcanaUpkeep()

    End Sub

    ''' <summary>
    ''' Copies the proficiency inputs into dblProficiency, which Shadow Veil, regen and upkeep
    ''' duration read. It also echoes each value to its output label.
    ''' </summary>
    Private Sub UpdateProficiencies()

        'update all of the proficiencies
        'Also updates all of the interference
        Dim i As Integer

        ' PROFICIENCYINPUT and PROFICIENCYOUTPUT exist only after InitializeControlArrays has run.
        If blnControlsAssigned = False Then
            InitializeControlArrays()
        End If

        dblInterference = CType(numInterference.Value, Double)

        ' Exactly six proficiency slots are read, indexes 0 to 5. Index 4 and index 5 are the ones
        ' used elsewhere in this form.
        For i = 0 To 5

            dblProficiency(i) = CType(PROFICIENCYINPUT(i).Value, Double)
            Dim dblInterferenceLoss As Double
            dblInterferenceLoss = 0
            PROFICIENCYOUTPUT(i).Text = dblProficiency(i).ToString("0.00")
            ToolTips.SetToolTip(PROFICIENCYOUTPUT(i), "-" & dblInterferenceLoss.ToString("0.00"))

        Next

    End Sub

    ''' <summary>
    ''' Combines the mob hit chance with the player's evade, parry, block and resist percentages
    ''' into the share of attacks that do not land.
    ''' </summary>
    Private Sub UpdateAvoidanceStats()

        Dim dblMobHitChancePhysical As Double 'Mob accuracy/attack hitrate
        Dim dblMobHitChanceMagical As Double  'Mob Spell hitrate
        Dim dblModAgility As Double           'Agility  - evade
        Dim dblModStrength As Double          'Strength - parry
        Dim dblModEndurance As Double         'Endurance- block 
        Dim dblModMagicResist As Double       'Magic Resistance

        Dim dblPhysicalMitigation As Double
        Dim dblPhysicalMitigationWithShadow As Double
        Dim dblMagicalMitigation As Double

        ' Inputs are percentages. Hit chance is converted to a fraction and clamped at 1, so
        ' values above 100 count as 100.
        dblMobHitChancePhysical = CType(numMobHitChancePhysical.Value, Double) / 100
        dblMobHitChanceMagical = CType(numMobHitChanceMagical.Value, Double) / 100

        If dblMobHitChancePhysical > 1 Then
            dblMobHitChancePhysical = 1
        End If

        If dblMobHitChanceMagical > 1 Then
            dblMobHitChanceMagical = 1
        End If

        ' Each avoidance is turned into a pass-through factor. For example, a 10% evade becomes
        ' 0.9, the chance that evade does not stop the attack.
        dblModAgility = 1 - CType(numEvade.Value, Double) / 100
        dblModStrength = 1 - CType(numParry.Value, Double) / 100
        dblModEndurance = 1 - CType(numBlock.Value, Double) / 100
        dblModMagicResist = 1 - CType(numResist.Value, Double) / 100

        ' Mitigation is 100 minus the chance of getting past every check. For example, 75% mob hit
        ' with 10% evade and no parry or block gives 100 - 75 * 0.9 = 32.5%.
        dblPhysicalMitigation = 100 - 100 * dblMobHitChancePhysical * dblModAgility * dblModStrength * dblModEndurance
        ' The Shadow Veil avoidance is subtracted from the mob hit chance before the other factors
        ' multiply. For example, a 20 avoidance turns the 75% above into 55%, giving 100 - 55 *
        ' 0.9 = 50.5%.
        dblPhysicalMitigationWithShadow = 100 - (100 * (dblMobHitChancePhysical - (numShadowVeilAvoidance.Value / 100)) * dblModAgility * dblModStrength * dblModEndurance)

        ' Magical mitigation uses evade, block and resist, but not parry.
        dblMagicalMitigation = 100 - 100 * dblMobHitChanceMagical * dblModAgility * dblModEndurance * dblModMagicResist

        lblAvoidancePhysical.Text = dblPhysicalMitigation.ToString("0.00") & "%"
        lblAvoidancePhysicalWithShadow.Text = dblPhysicalMitigationWithShadow.ToString("0.00") & "%"
        lblAvoidanceMagical.Text = dblMagicalMitigation.ToString("0.00") & "%"

    End Sub

    ''' <summary>
    ''' Adds up the per-turn MP upkeep of every checked innate skill, scales the sum by the Innate
    ''' Arcana level, and compares it with the MP battle regen stored by UpdateFunFacts.
    ''' </summary>
    Private Sub UpdateInnateArcanaUpkeep()

        'The new Innate Arcana
        'It's a simple 25% (of lvl1 cost ) MP stream while the toggle is on
        ' Lvl2 is a 12.5% reduction
        ' Lvl3 is a 12.5% reduction
        ' Lvl4 is a 12.5% reduction
        ' I = 25%, II = 12.5%, III = 0%, IV = -12.5%, V = -25%, etc

        Dim intLevel, intInnateAcanaLvl As Integer
        Dim dblBaseMPCost, dblActualMPCost, dblMPBaseCost, dblUpkeepCost As Double
        Dim dblUpkeepDuration, dblInnateArcanaBonus As Double
        ' intLvlArr holds each skill's level minus one, or -1 when the skill is not learned. Its
        ' index is the same i used for INNATEARCANACHECKBOXES, INNATEARCANABASEMP and
        ' INNATEARCANADURATION.
        Dim intLvlArr(4) As Integer

        ' Slot 0 has no level control, so it is fixed at 0. It always counts as real upkeep with
        ' an unmodified duration.
        intLvlArr(0) = 0
        ' For example, Spark of Life level 3 gives 2, which later multiplies that slot's duration
        ' by 1 + 2 * 0.25 = 1.5.
        If numSparkofLife.Value < 1 Then intLvlArr(1) = -1 Else intLvlArr(1) = CInt(numSparkofLife.Value) - 1
        If numHaste.Value < 1 Then intLvlArr(2) = -1 Else intLvlArr(2) = CInt(numHaste.Value) - 1
        If numShadowVeil.Value < 1 Then intLvlArr(3) = -1 Else intLvlArr(3) = CInt(numShadowVeil.Value) - 1
        If numSpiritShield.Value < 1 Then intLvlArr(4) = -1 Else intLvlArr(4) = CInt(numSpiritShield.Value) - 1

        ' INNATEARCANACHECKBOXES is read in the loop below and is created by
        ' InitializeControlArrays.
        If blnControlsAssigned = False Then
            InitializeControlArrays()
        End If

        intInnateAcanaLvl = numInnateAcaneLvl.Value

        intLevel = numLevel.Value

        ' At Innate Arcana level 0 nothing is summed and all three labels show N/A.
        If intInnateAcanaLvl < 1 Then

            lblInnateUpkeep.Text = "N/A"
            lblInnateUpkeepActual.Text = "N/A"
            lblMPRegenTurnActual.Text = "N/A"

            Exit Sub

        Else

            dblUpkeepCost = 0

            ' The base cost per slot is a ceiling of a percentage of character level. The duration
            ' is stretched by 25% per skill level above 1 and then by proficiency index 4, for
            ' example 20 proficiency multiplies it by 1.2.
            For i As Integer = 0 To 4

                If INNATEARCANACHECKBOXES(i).Checked = True Then

                    'The MP regen formula

                    'Base MP upkeep per turn
                    dblBaseMPCost = Math.Ceiling(intLevel * (INNATEARCANABASEMP(i) / 100))
                    'Base Upkeep duration 1.25 sec per enhanced base MP spent, modified by lvl, then by proficiency)

                    'adding proficiency into elixer formula


                    dblUpkeepDuration = INNATEARCANADURATION(i) * (1 + (intLvlArr(i) * 0.25)) * (1 + dblProficiency(4) / 100)

                    ' A skill with level -1 adds nothing, even when its box is checked, so only
                    ' learned skills add cost divided by duration.
                    If intLvlArr(i) < 0 Then

                        'Not real upkeep, since it reduces the cost
                        dblUpkeepCost += 0.0

                    Else
                        'real upkeep
                        dblUpkeepCost += dblBaseMPCost / dblUpkeepDuration

                    End If


                End If

            Next

            'Now take into account the abaility type modifier
            dblUpkeepCost *= INNATEARCANAUPKEEPBONUS(intInnateAcanaLvl)

            ' The net cost is floored at 0 for display. The bonus label keeps the signed
            ' difference, so it goes negative when upkeep exceeds regen.
            dblActualMPCost = dblUpkeepCost - dblMPBattleRegen
            dblInnateArcanaBonus = dblMPBattleRegen - dblUpkeepCost


            If dblActualMPCost < 0 Then
                dblActualMPCost = 0
            End If

            lblInnateUpkeep.Text = dblUpkeepCost.ToString("0.00") & " MP/turn"
            lblInnateUpkeepActual.Text = dblActualMPCost.ToString("0.00") & " MP/turn"
            lblMPRegenTurnActual.Text = dblInnateArcanaBonus.ToString("0.00")

        End If

    End Sub
    ''' <summary>
    ''' Derives the Shadow Veil avoidance percentage from proficiency index 4 and writes it into
    ''' numShadowVeilAvoidance. Its ValueChanged event then reruns UpdateAvoidanceStats.
    ''' </summary>
    Private Sub CalculateShadowVeil()
        Dim dblStealth As Double
        Dim intShadLvl As Integer
        intShadLvl = CInt(numShadowVeil.Value)

        If intShadLvl > 0 Then
            ' For example, a proficiency of 150 gives 5 + 15 = 20. The result is capped at 100,
            ' and level 0 resets it to 0.
            dblStealth = 5 + dblProficiency(4) / 10
            If dblStealth > 100 Then
                dblStealth = 100
            End If
            numShadowVeilAvoidance.Value = CType(dblStealth, Decimal)
        Else
            numShadowVeilAvoidance.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Computes the two regen spells' per-turn heal and duration from the HP base and proficiency
    ''' index 5.
    ''' </summary>
    Private Sub CalculateRegen()
        'percent of base hp missing + heal over time maybe?
        Dim dblHealI, dblHealII, dblRegen, dblRegenII As Double
        Dim intTurnI, intTurnII As Integer
        dblHealI = Math.Ceiling(dblHPBase * ((4.5 * (1 + dblProficiency(5) / 100)) / 100))
        dblHealII = Math.Ceiling(dblHPBase * ((6 * (1 + dblProficiency(5) / 100)) / 100))
        ' The turn counts scale with the same proficiency factor and round to whole turns away
        ' from zero.
        intTurnI = Math.Round((10 * (1 + dblProficiency(5) / 100)), 0, MidpointRounding.AwayFromZero)
        intTurnII = Math.Round((25 * (1 + dblProficiency(5) / 100)), 0, MidpointRounding.AwayFromZero)
        dblRegen = dblHealI * intTurnI
        dblRegenII = dblHealII * intTurnII
        lblRegenI.Text = dblHealI.ToString("0") & " HP/turn"
        ToolTips.SetToolTip(lblRegenI, dblRegen.ToString("#,0") & " HP over " & intTurnI.ToString & " turns")
        lblRegenII.Text = dblHealII.ToString("0") & " HP/turn"
        ToolTips.SetToolTip(lblRegenII, dblRegenII.ToString("#,0") & " HP over " & intTurnII.ToString & " turns")
    End Sub

    ''' <summary>
    ''' Resets every input to its default and every output label to a placeholder.
    ''' </summary>
    Private Sub Clear()

        ' Each Value assignment that changes a control fires its ValueChanged handler, which
        ' recalculates. The label resets further down come after all input resets, so those
        ' placeholders are what remains on screen.
        numLevel.Value = 0
        numPower.Value = 1
        numSTR.Value = 0
        numDEX.Value = 0
        numAGI.Value = 0
        numEND.Value = 0
        numINT.Value = 0
        numWIS.Value = 0
        numSTRPlus.Value = 0
        numDEXPlus.Value = 0
        numAGIPlus.Value = 0
        numENDPlus.Value = 0
        numINTPlus.Value = 0
        numWISPlus.Value = 0
        numHPTank.Value = 0
        numMPTank.Value = 0
        numSPTank.Value = 0
        numOCTank.Value = 0
        numEvade.Value = 0
        numParry.Value = 0
        numBlock.Value = 0
        numResist.Value = 0
        numInterference.Value = 0
        ' Mob hit chances reset to 75 rather than 0, and power resets to 1.
        numMobHitChanceMagical.Value = 75
        numMobHitChancePhysical.Value = 75

        numInnateAcaneLvl.Value = 0
        numSnowflakeAGI.Value = 0
        numSnowflakeDEX.Value = 0
        numSnowflakeEND.Value = 0
        numSnowflakeINT.Value = 0
        numSnowflakeSTR.Value = 0
        numSnowflakeWIS.Value = 0
        numElementalProficiency.Value = 0
        numDivineProficiency.Value = 0
        numForbiddenProficiency.Value = 0
        numDeprecatingProficiency.Value = 0
        numSupportiveProficiency.Value = 0
        numCurativeProficiency.Value = 0
        numOnehandedProficiency.Value = 0
        numTwohandedProficiency.Value = 0
        numDualwieldingProficiency.Value = 0
        numStaffProficiency.Value = 0
        numShieldProficiency.Value = 0
        numClothProficiency.Value = 0
        numLightProficiency.Value = 0
        numHeavyProficiency.Value = 0

        lblBaseHP.Text = "0.00"
        lblBaseMP.Text = "0.00"
        lblBaseSP.Text = "0.00"

        lblHealthPoints.Text = "0.00"
        ToolTips.SetToolTip(lblHealthPoints, "0.00")
        lblMagicPoints.Text = "0.00"
        ToolTips.SetToolTip(lblMagicPoints, "0.00")
        lblSpiritPoints.Text = "0.00"
        ToolTips.SetToolTip(lblSpiritPoints, "0.00")
        lblOvercharge.Text = "0"
        lblAttackHitChance.Text = "0.00"
        ToolTips.SetToolTip(lblAttackHitChance, "0.00")
        lblMagicHitChance.Text = "0.00"
        ToolTips.SetToolTip(lblMagicHitChance, "0.00")
        lblAttackCritChance.Text = "0.00"
        ToolTips.SetToolTip(lblAttackCritChance, "0.00")
        lblMagicCritChance.Text = "0.00"
        ToolTips.SetToolTip(lblMagicCritChance, "0.00")
        lblAttackRating.Text = "0.00"
        ToolTips.SetToolTip(lblAttackRating, "0.00")
        lblShieldRating.Text = "0.00"
        ToolTips.SetToolTip(lblShieldRating, "0.00")
        lblMagicRating.Text = "0.00"
        ToolTips.SetToolTip(lblMagicRating, "0.00")
        lblBarrierRating.Text = "0.00"
        ToolTips.SetToolTip(lblBarrierRating, "0.00")
        lblHealthRegen.Text = "0.00"
        lblMagicRegen.Text = "0.00"
        lblSpiritRegen.Text = "0.00"
        lblActionSpeed.Text = "0.00"
        ToolTips.SetToolTip(lblActionSpeed, "0.00")

        '*************************************
        '***********NOW THE CREATIVE BIT**********' #############################################################################
        '*************************************
        If blnControlsAssigned = False Then
            ' The item label arrays must exist before the loops below index them.
            InitializeControlArrays()
        End If

        Dim i As Integer
        For i = 0 To HPITEMS.GetUpperBound(0)
            HPITEMLABELS(i).Text = "0"
            ToolTips.SetToolTip(HPITEMLABELS(i), "0.00")
        Next
        For i = 0 To MPITEMS.GetUpperBound(0)
            MPITEMLABELS(i).Text = "0"
            ToolTips.SetToolTip(MPITEMLABELS(i), "0.00")
        Next
        For i = 0 To SPITEMS.GetUpperBound(0)
            SPITEMLABELS(i).Text = "0"
            ToolTips.SetToolTip(SPITEMLABELS(i), "0.00")
        Next

        'update all of the proficiencies
        For i = 0 To 5

            ' Zeroing dblProficiency also resets the values read by Shadow Veil, regen and upkeep
            ' until UpdateProficiencies runs again.
            dblProficiency(i) = 0
            PROFICIENCYOUTPUT(i).Text = "N/A"
            ToolTips.SetToolTip(PROFICIENCYOUTPUT(i), "")

        Next

        'need to zero out everything in Fun Facts
        lblHPRegenTime.Text = "NA"
        ' Fun-fact, avoidance, upkeep and regen outputs read "NA" after a clear.
        ToolTips.SetToolTip(lblHPRegenTime, "NA")

        lblMPRegenTime.Text = "NA"
        ToolTips.SetToolTip(lblMPRegenTime, "NA")

        lblSPRegenTime.Text = "NA"
        ToolTips.SetToolTip(lblSPRegenTime, "NA")

        lblAbsorb.Text = "NA"
        ToolTips.SetToolTip(lblAbsorb, "NA")

        lblSparkofLife.Text = "NA"
        ToolTips.SetToolTip(lblSparkofLife, "NA")

        lblAvoidancePhysical.Text = "NA"
        lblAvoidancePhysicalWithShadow.Text = "NA"
        lblAvoidanceMagical.Text = "NA"

        lblInnateUpkeep.Text = "NA"
        lblInnateUpkeepActual.Text = "NA"

        lblRegenI.Text = "NA"
        ToolTips.SetToolTip(lblRegenI, "NA")

        lblRegenII.Text = "NA"
        ToolTips.SetToolTip(lblRegenII, "NA")

        ' These labels belong to UpdateFightingChance's output and are also reset here.
        lblOverwhelmingStrikesChance.Text = "NA"
        lblCounterAttackChance.Text = "NA"
        lblDominoStrikeChance.Text = "NA"
        lblOffhandStrikeChance.Text = "NA"
        lblCoalescedManaChance.Text = "NA"

    End Sub

    ''' <summary>
    ''' Every input that feeds the core stats triggers a full UpdateStats, which cascades into
    ''' UpdateFunFacts and the upkeep refresh.
    ''' </summary>
    Private Sub PrimaryAttributeChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles numSTR.ValueChanged, _
                                          numDEX.ValueChanged, _
                                          numAGI.ValueChanged, _
                                          numEND.ValueChanged, _
                                          numINT.ValueChanged, _
                                          numWIS.ValueChanged, _
                                          numSTRPlus.ValueChanged, _
                                          numDEXPlus.ValueChanged, _
                                          numAGIPlus.ValueChanged, _
                                          numENDPlus.ValueChanged, _
                                          numINTPlus.ValueChanged, _
                                          numWISPlus.ValueChanged, _
                                          numLevel.ValueChanged, _
                                          numPower.ValueChanged, _
                                          numHPTank.ValueChanged, _
                                          numMPTank.ValueChanged, _
                                          numSPTank.ValueChanged, _
                                          numOCTank.ValueChanged, _
                                          numSnowflakeAGI.ValueChanged, _
                                          numSnowflakeDEX.ValueChanged, _
                                          numSnowflakeSTR.ValueChanged, _
                                          numSnowflakeWIS.ValueChanged, _
                                          numSnowflakeINT.ValueChanged, _
                                          numSnowflakeEND.ValueChanged

        UpdateStats()

    End Sub

    ''' <summary>
    ''' Shared Enter handler for the numeric inputs, so that typing replaces the current number
    ''' instead of appending to it.
    ''' </summary>
    Private Sub SelectPrimaryAttribute(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles numSTR.Enter, _
                                          numDEX.Enter, _
                                          numAGI.Enter, _
                                          numEND.Enter, _
                                          numINT.Enter, _
                                          numWIS.Enter, _
                                          numSTRPlus.Enter, _
                                          numDEXPlus.Enter, _
                                          numAGIPlus.Enter, _
                                          numENDPlus.Enter, _
                                          numINTPlus.Enter, _
                                          numWISPlus.Enter, _
                                          numLevel.Enter, _
                                          numPower.Enter, _
                                          numHPTank.Enter, _
                                          numMPTank.Enter, _
                                          numSPTank.Enter, _
                                          numOCTank.Enter, _
                                          numSparkofLife.Enter, _
                                          numAbsorb.Enter, _
                                          numResist.Enter, _
                                          numParry.Enter, _
                                          numBlock.Enter, _
                                          numEvade.Enter, _
                                          numShadowVeilAvoidance.Enter, _
                                          numInnateAcaneLvl.Enter, _
                                          numSupportiveProficiency.Enter, _
                                          numShadowVeil.Enter, _
                                          numHaste.Enter, _
                                          numMobHitChanceMagical.Enter, _
                                          numMobHitChancePhysical.Enter, _
                                          numInterference.Enter, _
                                          numCurativeProficiency.Enter, _
                                          numDeprecatingProficiency.Enter, _
                                          numDivineProficiency.Enter, _
                                          numForbiddenProficiency.Enter, _
                                          numElementalProficiency.Enter, _
                                          numOnehandedProficiency.Enter, _
                                          numStaffProficiency.Enter, _
                                          numTwohandedProficiency.Enter, _
                                          numDualwieldingProficiency.Enter, _
                                          numShieldProficiency.Enter, _
                                          numHeavyProficiency.Enter, _
                                          numLightProficiency.Enter, _
                                          numClothProficiency.Enter, _
                                          numSnowflakeAGI.Enter, _
                                          numSnowflakeDEX.Enter, _
                                          numSnowflakeSTR.Enter, _
                                          numSnowflakeWIS.Enter, _
                                          numSnowflakeINT.Enter, _
                                          numSnowflakeEND.Enter

        Dim nud As NumericUpDown
        nud = CType(sender, NumericUpDown)

        ' Selects up to 10 characters from the start of the text box part, which covers the whole
        ' value for typical inputs.
        nud.Select(0, 10)

    End Sub

    ''' <summary>
    ''' Avoidance inputs only affect UpdateAvoidanceStats, so there is no need for a full stat
    ''' recalculation.
    ''' </summary>
    Private Sub numAvoidance_ValueChanged(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles numMobHitChancePhysical.ValueChanged, _
                                      numMobHitChanceMagical.ValueChanged, _
                                      numEvade.ValueChanged, _
                                      numParry.ValueChanged, _
                                      numBlock.ValueChanged, _
                                      numResist.ValueChanged, _
                                      numShadowVeilAvoidance.ValueChanged

        UpdateAvoidanceStats()

    End Sub


    ''' <summary>
    ''' Opens the profile dialog modally, disposes it after it closes, and then recalculates.
    ''' UpdateStats rereads the My.Settings aura flags, so any settings written while the dialog was
    ''' open are reflected.
    ''' </summary>
    Private Sub btnProfile_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles btnProfile.Click

        Dim frmProfile As New frmProfile
        frmProfile.ShowDialog()
        frmProfile.Dispose()
        frmProfile = Nothing

        UpdateStats()

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnClear.Click

        Clear()

    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Absorb and Spark of Life levels only change fun-fact outputs and, through the Spark of Life
    ''' level, the upkeep.
    ''' </summary>
    Private Sub numFunFacts_ValueChanged(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles numAbsorb.ValueChanged, _
                                         numSparkofLife.ValueChanged

        UpdateFunFacts()

    End Sub

    ''' <summary>
    ''' intInateSkills counts the checked innate boxes, adding one on every check and removing one
    ''' on every uncheck. It may not exceed the Innate Arcana level.
    ''' </summary>
    Private Sub chkInnate_CheckedChanged(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles chkInnateSOL.CheckedChanged, _
                                                 chkInnateShadowVeil.CheckedChanged, _
                                                 chkInnateHaste.CheckedChanged, _
                                                 chkInnateProtection.CheckedChanged, _
                                                 chkInnateSpiritShield.CheckedChanged

        Dim chkInnateArcana As System.Windows.Forms.CheckBox = sender


        ' The count is changed before the limit test, so an over-limit check is first counted and
        ' then undone.
        If chkInnateArcana.Checked = True Then
            intInateSkills += 1
        Else
            intInateSkills -= 1
        End If

        If intInateSkills > numInnateAcaneLvl.Value Then
            ' Unchecking here raises CheckedChanged again. That nested call decrements the counter
            ' and refreshes the upkeep, so this call can simply exit.
            chkInnateArcana.Checked = False
            Exit Sub
        Else
            UpdateInnateArcanaUpkeep()
        End If

    End Sub

    ''' <summary>
    ''' When the Innate Arcana level drops below the number of checked boxes, boxes are unchecked
    ''' from the last index down until the count fits.
    ''' </summary>
    Private Sub numInnateArcanaLvl_ValueChange(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles numInnateAcaneLvl.ValueChanged
        If intInateSkills > numInnateAcaneLvl.Value Then

            ' INNATEARCANACHECKBOXES must be built before the loop indexes it.
            If blnControlsAssigned = False Then
                InitializeControlArrays()
            End If

            Dim i As Integer = 4
            ' Unchecking a checked box fires chkInnate_CheckedChanged, which lowers
            ' intInateSkills. Setting an already unchecked box to False raises no event, so the
            ' loop just moves on, and i < 0 stops it once all five have been visited.
            Do While intInateSkills > numInnateAcaneLvl.Value
                If i < 0 Then
                    Exit Do
                End If
                INNATEARCANACHECKBOXES(i).Checked = False
                i -= 1

            Loop
        End If

        UpdateInnateArcanaUpkeep()

    End Sub

    ''' <summary>
    ''' Haste's level feeds intLvlArr, so a change only needs the upkeep refreshed.
    ''' </summary>
    Private Sub numHaste_ValueChanged(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles numHaste.ValueChanged

        UpdateInnateArcanaUpkeep()

    End Sub

    Private Sub shadowVeilChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                                Handles numShadowVeil.ValueChanged

        ' The avoidance value is updated first, and then the upkeep, since Shadow Veil's level
        ' also feeds intLvlArr.
        CalculateShadowVeil()
        UpdateInnateArcanaUpkeep()

    End Sub


End Class
