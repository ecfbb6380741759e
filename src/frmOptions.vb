''' <summary>
''' Loads the saved preferences from My.Settings into the controls when the form opens, lets the
''' user edit them, and assigns them back to My.Settings only when Save is clicked. Cancel closes
''' without assigning anything. The custom browser choice is kept in two fields rather than read
''' back from the text box, so the browse and clear buttons update those fields and saveOptions
''' stores them. Each day counter is enabled only while its checkbox is ticked.
''' </summary>
Public Class frmOptions
    ''' <summary>
    ''' Path of the chosen browser executable; saveOptions stores it only while blnCustomBrowser is
    ''' True.
    ''' </summary>
    Dim strBrowserPath As String
    Dim blnCustomBrowser As Boolean

    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With no custom browser set, the text box keeps its designer text and strBrowserPath
        ' stays Nothing.
        blnCustomBrowser = My.Settings.customBrowser
        If blnCustomBrowser = True Then
            strBrowserPath = My.Settings.browserPath
            txtBrowserPath.Text = strBrowserPath
        End If

        chkAutoUpdate.Checked = My.Settings.autoUpdate
        If chkAutoUpdate.Checked = True Then
            numUpdateDays.Enabled = True
        Else
            numUpdateDays.Enabled = False
        End If
        ' A stored value outside the control's Minimum and Maximum makes this assignment throw
        ' ArgumentOutOfRangeException.
        numUpdateDays.Value = My.Settings.autoUpdateDays

        chkMinimize.Checked = My.Settings.minimizeInstead
        chkShowSplash.Checked = My.Settings.showSplash

        chkAutoBackup.Checked = My.Settings.autoBackup
        If chkAutoBackup.Checked = True Then
            numAutoBackupDays.Enabled = True
        Else
            numAutoBackupDays.Enabled = False
        End If
        numAutoBackupDays.Value = My.Settings.autoBackupDays
    End Sub

    Private Sub frmOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every way of closing (Save, Cancel or the title bar) hands focus back to the main
        ' window.
        frmMainInstance.Focus()
    End Sub

    Private Sub saveOptions()
        My.Settings.customBrowser = blnCustomBrowser
        If blnCustomBrowser = True Then
            My.Settings.browserPath = strBrowserPath
        End If

        My.Settings.autoUpdate = chkAutoUpdate.Checked
        ' With auto update off, the previously stored day count is left as it was, so ticking the
        ' box later shows the old value again.
        If chkAutoUpdate.Checked = True Then
            My.Settings.autoUpdateDays = Convert.ToInt32(numUpdateDays.Value)
        End If
        My.Settings.minimizeInstead = chkMinimize.Checked
        My.Settings.showSplash = chkShowSplash.Checked
        My.Settings.autoBackup = chkAutoBackup.Checked
        If chkAutoBackup.Checked = True Then
            My.Settings.autoBackupDays = Convert.ToInt32(numAutoBackupDays.Value)
        End If
    End Sub

    Private Sub chkAutoUpdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoUpdate.CheckedChanged
        If chkAutoUpdate.Checked = True Then
            numUpdateDays.Enabled = True
        Else
            numUpdateDays.Enabled = False
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        saveOptions()
        Me.Close()
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnBrowseBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseBrowser.Click
        Dim ans As DialogResult = openFD.ShowDialog

        ' If the dialog is cancelled or returns a name of two characters or fewer, the current
        ' choice stays unchanged.
        If (ans <> DialogResult.Cancel) AndAlso (openFD.FileName.Length > 2) Then
            strBrowserPath = openFD.FileName
            blnCustomBrowser = True
            txtBrowserPath.Text = strBrowserPath
        End If
    End Sub

    Private Sub btnClearBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBrowser.Click
        ' Clearing the flag makes saveOptions store customBrowser as False and skip the path, so
        ' the old browserPath setting remains stored.
        blnCustomBrowser = False
        strBrowserPath = ""
        txtBrowserPath.Clear()
    End Sub

    Private Sub chkAutoBackup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoBackup.CheckedChanged
        If chkAutoBackup.Checked = True Then
            numAutoBackupDays.Enabled = True
        Else
            numAutoBackupDays.Enabled = False
        End If
    End Sub

    Private Sub enterNumField(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numUpdateDays.Enter, numAutoBackupDays.Enter
        Dim senderNumField As NumericUpDown = DirectCast(sender, NumericUpDown)
        ' Highlights the first three characters on entry, so typing replaces a value of up to
        ' three digits, such as 30 or 365.
        senderNumField.Select(0, 3)
    End Sub
End Class
