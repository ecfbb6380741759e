''' <summary>
''' Computes an estimate from a size and a completion count, shows it in a text box, and saves the
''' window's screen position in settings on close so it is restored on the next load.
''' </summary>
Public Class frmEHTrack

    Const LOGBASE As Double = 1.4159265

    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click
        Dim GPEst As Double
        Dim MB As Double = Convert.ToDouble(numSize.Value)
        Dim completions As Integer = Convert.ToInt32(numCompletions.Value)
        If (MB <= 0) Then
            MsgBox("Size must be greater than 0!", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf (completions <= 0) Then
            MsgBox("Completions must be greater than 0", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The size's logarithm in base LOGBASE is multiplied by the completions, so size 100 with
        ' 3 completions gives about 13.24 × 3 ≈ 39.72. A size between 0 and 1 passes the check
        ' above but gives a negative result.
        GPEst = (Math.Log(MB) / Math.Log(LOGBASE)) * completions
        ' The "both" option doubles the result before rounding, so 39.72 becomes about 79.45.
        If rdoBoth.Checked Then GPEst *= 2
        GPEst = Math.Round(GPEst, 2)
        txtGP.Text = GPEst.ToString("#,0.##")
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub highlight(sender As System.Object, e As System.EventArgs) Handles numSize.Enter, numCompletions.Enter
        Dim tempBox As NumericUpDown
        tempBox = DirectCast(sender, NumericUpDown)
        ' Selecting the first ten characters lets typing replace the current value.
        tempBox.Select(0, 10)
    End Sub

    Private Sub frmEHTrack_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Location = My.Settings.ehTrackerPosition
        Me.Icon = My.Resources.icon_EHCalc_small
    End Sub

    Private Sub frmEHTrack_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.ehTrackerPosition = Me.Location
        ' Focus goes back to the shared main-form instance as this window closes.
        mMain.frmMainInstance.Focus()
    End Sub
End Class
