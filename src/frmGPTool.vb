''' <summary>
''' Converts GP to credits and back at a user-entered rate, or applies a credit perk's bonus to a
''' credit amount. The window's position, the format choice and the perk selection are kept in
''' My.Settings. The four radio buttons pick the mode; their handlers relabel the fields, switch the
''' GP rate box on or off, and reset the input and output. btnCalculate_Click checks the input,
''' turns the selected perk into a multiplier of one plus its modifier, and applies it in the chosen
''' direction. It writes an Integer result and the bonus as a percentage, and
''' chkFormat_CheckedChanged reformats a shown result when the box is toggled.
''' </summary>
Public Class frmGPTool

    Private Sub frmGPTool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Form Load
        Me.Icon = My.Resources.icon_EHCalc_small
        Me.Location = My.Settings.gpToolPosition

        'Set output text 
        txtOut.Text = "0"

        'Load settings
        chkFormat.Checked = My.Settings.formatResults
        ' The stored index is put straight into the combo box, so it must lie within the list's
        ' items or assigning it throws.
        cboCreditPerk.SelectedIndex = My.Settings.creditPerk
    End Sub

    Private Sub frmGPTool_FormClosing(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                Handles Me.FormClosing
        My.Settings.gpToolPosition = Me.Location

        'Gather settings
        My.Settings.formatResults = chkFormat.Checked
        ' The perk choice is written back only while mblnSaveLock is False; the position and
        ' format choice are always saved.
        If Not mblnSaveLock Then
            My.Settings.creditPerk = cboCreditPerk.SelectedIndex
        End If

        'Bring main form forward
        frmMainInstance.Focus()
    End Sub

    Private Sub rdoBase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBase.CheckedChanged
        ' CheckedChanged fires for the button being unchecked as well as the one being checked, so
        ' the Else branch turns the rate box back on when leaving this mode.
        If rdoBase.Checked Then
            'Greater-than-direct base value
            txtGPrate.Enabled = False
            lblInput.Text = "Credits (IN)"
            lblOut.Text = "Credits (OUT)"
        Else
            txtGPrate.Enabled = True
        End If

        'Clear fields
        txtInput.Clear()
        ' Resetting to "0" instead of clearing keeps txtOut parseable by the CInt in
        ' chkFormat_CheckedChanged.
        txtOut.Text = "0"
    End Sub

    Private Sub rdoBase2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBase2.CheckedChanged
        If rdoBase2.Checked Then
            'Less-than-indirect base value
            txtGPrate.Enabled = False
            lblInput.Text = "Credits (Desired)"
            lblOut.Text = "Credits (Required)"
        Else
            txtGPrate.Enabled = True
        End If

        'Clear fields
        txtInput.Clear()
        txtOut.Text = "0"
    End Sub

    ''' <summary>
    ''' Only relabels the fields; the rate box is switched on by the Else branches of the two
    ''' base-mode handlers.
    ''' </summary>
    Private Sub rdoGP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoGP.CheckedChanged
        'GP -> Credits
        If rdoGP.Checked Then
            lblInput.Text = "GP"
            lblOut.Text = "Credits"
        End If

        'Clear fields
        txtInput.Clear()
        txtOut.Text = "0"
    End Sub

    Private Sub rdoCredits_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCredits.CheckedChanged
        'Credits -> GP
        If rdoCredits.Checked Then
            lblInput.Text = "Credits"
            lblOut.Text = "GP"
        End If

        'Clear fields
        txtInput.Clear()
        txtOut.Text = "0"
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Determine mode
        Dim dblGPrate, dblCreditMod As Double
        Dim intInput, intOutput, intMode As Integer
        If rdoGP.Checked = True Then
            intMode = 0
        ElseIf rdoCredits.Checked = True Then
            intMode = 1
        ElseIf rdoBase.Checked = True Then
            intMode = 2
        ElseIf rdoBase2.Checked = True Then
            intMode = 3
        Else
            MsgBox("WTF did you do? SELECT A MODE! Didn't we default one to selected?", MsgBoxStyle.Critical)
            Exit Sub
        End If
        'Validate input
        If Integer.TryParse(txtInput.Text, intInput) = False Then
            MsgBox(lblInput.Text & " must be a number!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' VB's And evaluates both sides, so the rate is parsed in every mode, but a bad rate
        ' blocks only modes 0 and 1, the only ones that read it.
        If intMode < 2 And Double.TryParse(txtGPrate.Text, dblGPrate) = False Then
            MsgBox("GP Rate must be a positive decimal!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If intInput <= 0 Then
            MsgBox(lblInput.Text & " must be greater than 0", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If intMode < 2 And Not (dblGPrate > 0) Then
            MsgBox("GP Rate must be greater than 0", MsgBoxStyle.Critical)
            Exit Sub
        End If
        'Calculate credit mod
        dblCreditMod = 0
        ' Only one modifier is ever added. Any index that matches none of the perk constants,
        ' including -1, leaves the modifier at 0 and resets the combo box to its first item.
        Select Case Me.cboCreditPerk.SelectedIndex
            Case MODE_PENNYPINCHER
                dblCreditMod += CMOD_PENNYPINCHER
            Case MODE_FRUGALITY
                dblCreditMod += CMOD_FRUGALITY
            Case MODE_MASTERMISER
                dblCreditMod += CMOD_MASTERMISER
            Case MODE_STOCKOPTIONS
                dblCreditMod += CMOD_STOCKOPTIONS
            Case MODE_SHORTSELLER
                dblCreditMod += CMOD_SHORTSELLER
            Case MODE_GOLDENHANDSHAKE
                dblCreditMod += CMOD_GOLDENHANDSHAKE
            Case Else 'None or error--Correct form
                cboCreditPerk.SelectedIndex = 0
        End Select
        'Perform calculations
        Dim dblMult, dblBonus As Double
        dblMult = 1 + dblCreditMod
        ' The bonus equals the modifier. With a modifier of 0.05, the multiplier is 1.05 and the
        ' bonus is 0.05.
        dblBonus = dblMult - 1
        Try
            Select Case intMode
                Case 0 'GP -> Credits
                    ' Assigning the Double to an Integer rounds to nearest, ties to even, and
                    ' throws OverflowException past the Integer range, caught below. With 1000
                    ' GP, rate 2 and Frugality: 1000 / 2 * 1.02 = 510.
                    intOutput = intInput / dblGPrate * dblMult
                Case 1 'Credits -> GP
                    ' This inverts mode 0. 510 credits at rate 2 with a multiplier of 1.02 gives
                    ' 510 / 1.02 * 2 = 1000 GP.
                    intOutput = intInput / dblMult * dblGPrate
                Case 2 'Credits -> Credits (Direct)
                    ' With a modifier of 0.05, 1000 credits in gives 1000 * 1.05 = 1050 out.
                    intOutput = intInput * dblMult
                Case 3 'Credits -> Credits (Inverse)
                    ' This inverts mode 2: 1050 desired credits / 1.05 means 1000 are required.
                    intOutput = intInput / dblMult
            End Select
        Catch ex As OverflowException
            MsgBox(lblOut.Text & " is too large to show!", MsgBoxStyle.Critical)
            Exit Sub
        End Try
        If chkFormat.Checked = True Then
            txtOut.Text = intOutput.ToString("#,0")
        Else
            txtOut.Text = intOutput.ToString
        End If
        ' The percent format multiplies by 100 and keeps at most one decimal, so 0.05 shows as
        ' "5%" and 0.025 as "2.5%".
        txtBonus.Text = dblBonus.ToString("0.#%")
    End Sub

    Private Sub chkFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFormat.CheckedChanged
        'If Output is not 0...
        Dim Output As Integer = CInt(txtOut.Text)
        ' Zero is left as "0", because the "#,#" format would turn 0 into an empty string.
        If Output <= 0 Then Exit Sub
        'Format or remove formatting from result
        If chkFormat.Checked = True Then
            txtOut.Text = Output.ToString("#,#")
        Else
            txtOut.Text = Output.ToString
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Close window
        Me.Close()
    End Sub
End Class
