' Reacts to proficiency spinner changes: each magic proficiency change refreshes proficiencies and
' innate arcana upkeep, and also shadow veil or regen when the supportive or curative spinner
' changed; equipment proficiency changes refresh fighting chance; a button opens a multiplicative
' calculator window.
Partial Public Class frmHVStat
    Inherits System.Windows.Forms.Form

    Private Sub MagicProficiency_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles _
    numSupportiveProficiency.ValueChanged, numInterference.ValueChanged, numCurativeProficiency.ValueChanged, numDeprecatingProficiency.ValueChanged, numForbiddenProficiency.ValueChanged, numDivineProficiency.ValueChanged, numElementalProficiency.ValueChanged


        ' The sender is kept so the checks below can tell, by reference identity, which spinner
        ' fired.
        Dim nudTemp As NumericUpDown = sender

        UpdateProficiencies()

        If nudTemp Is numSupportiveProficiency Then
            CalculateShadowVeil()
        End If
        If nudTemp Is numCurativeProficiency Then
            CalculateRegen()
        End If
        ' Runs for every magic proficiency change, whichever spinner it came from.
        UpdateInnateArcanaUpkeep()
    End Sub

    'update fighting chance
    Private Sub EquipmentProficiency_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numOnehandedProficiency.ValueChanged, numDualwieldingProficiency.ValueChanged, numTwohandedProficiency.ValueChanged, numStaffProficiency.ValueChanged, numShieldProficiency.ValueChanged, numClothProficiency.ValueChanged, numHeavyProficiency.ValueChanged, numLightProficiency.ValueChanged
        UpdateFightingChance()
    End Sub

    Private Sub btnMultiplicativeCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiplicativeCalc.Click
        ' Each click creates a new modeless window, so several calculators can be open at once.
        Dim Frm As Form = New frmMultiplicativeCalc()
        Frm.Show()
    End Sub

End Class
