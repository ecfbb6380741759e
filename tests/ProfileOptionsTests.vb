Imports System.Reflection

''' <summary>
''' Checks that the profile and options windows fill their fields from My.Settings, write settings
''' only on Save, and leave them untouched on Cancel or Clear. A new form is made for each stage
''' after a Cancel or Save. Browser links are checked through the log that UseBrowserStandIn points
''' the browser setting at. The Browse file dialog is answered by a WhenOpen that presses its Open
''' button.
''' </summary>
Public Class ProfileOptionsTests

    <Fact>
    Public Sub ProfileLoadsSavesCancelsAndClears()
        ResetSettings()
        Dim log As String = UseBrowserStandIn()
        Dim s = EH_Calculator.My.Settings
        s.dateReg = New Date(2012, 3, 4, 5, 6, 0)
        s.postCount = 321
        s.henjutsuLevel = 12
        s.redAuraChecked = True
        s.goldAuraChecked = True
        s.creditPerk = 3
        s.toplistGallery = 4
        Dim p As New frmProfile()
        p.Show()
        Assert.Equal(s.dateReg, p.dateRegistered.Value)
        ' NumericUpDown values are Decimal, so the expected array holds Decimal literals.
        Assert.Equal({321D, 12D, 4D}, {p.numPosts.Value, p.numLevel.Value, p.numGallery.Value})
        Assert.True(p.chkRed.Checked And p.chkGold.Checked)
        ' The stored credit perk is used directly as the combo box index.
        Assert.Equal(3, p.cboCreditPerk.SelectedIndex)
        ' One star at a time.
        p.chkSilver.Checked = True
        Assert.False(p.chkGold.Checked)
        ' The Control Panel link goes to the browser.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.lblCP, {EventArgs.Empty})
        Assert.Equal("http://forums.e-hentai.org/index.php?act=UserCP&CODE=00", BrowserLog(log))
        ' Cancel writes nothing.
        p.numPosts.Value = 999
        p.btnCancel.PerformClick()
        ' Neither the post change nor the Silver tick, which cleared Gold, reached the settings.
        Assert.Equal(321D, s.postCount)
        Assert.True(s.goldAuraChecked)

        ' Clear resets the fields but saves nothing; Save writes them, the lock included, and an
        ' out-of-range perk index is saved as 0.
        p = New frmProfile()
        p.Show()
        p.btnClear.PerformClick()
        Assert.Equal({0D, 0D}, {p.numPosts.Value, p.numGallery.Value})
        Assert.False(p.chkRed.Checked Or p.chkGold.Checked)
        Assert.Equal(0, p.cboCreditPerk.SelectedIndex)
        Assert.Equal(321D, s.postCount)
        p.numLevel.Value = 20
        p.chkLock.Checked = True
        p.cboExpPerk.SelectedIndex = -1
        p.btnSave.PerformClick()
        Assert.Equal({0D, 20D, 0D}, {s.postCount, s.henjutsuLevel, s.toplistGallery})
        Assert.False(s.redAuraChecked Or s.goldAuraChecked)
        Assert.Equal(0, s.creditPerk)
        Assert.Equal(0, s.expPerk)
        ' The lock box writes the module flag mMain.mblnSaveLock, which ResetSettings sets to
        ' False.
        Assert.True(mMain.mblnSaveLock)
    End Sub

    <Fact>
    Public Sub OptionsSaveCancelAndClearBrowser()
        ResetSettings()
        Dim s = EH_Calculator.My.Settings
        s.customBrowser = True
        s.browserPath = "/usr/bin/somebrowser"
        s.autoUpdateDays = 5
        Dim o As New frmOptions()
        o.Show()
        Assert.Equal("/usr/bin/somebrowser", o.txtBrowserPath.Text)
        ' The update day box follows the auto update tick, off after reset, so it starts disabled.
        Assert.False(o.numUpdateDays.Enabled)
        ' Cancel stores nothing.
        o.chkMinimize.Checked = True
        o.btnCancel.PerformClick()
        Assert.False(s.minimizeInstead)

        ' Save stores each choice; an unticked auto update keeps the old day count, and Clear
        ' Browser turns the custom browser off (the old path stays).
        o = New frmOptions()
        o.Show()
        o.numUpdateDays.Value = 9
        o.chkAutoBackup.Checked = True
        ' Ticking auto backup enables its day box, as the day count is only read while the box is
        ' ticked.
        Assert.True(o.numAutoBackupDays.Enabled)
        o.numAutoBackupDays.Value = 14
        o.chkMinimize.Checked = True
        o.chkShowSplash.Checked = False
        o.TabControl1.SelectedTab = o.tabWeb
        o.btnClearBrowser.PerformClick()
        Assert.Equal("", o.txtBrowserPath.Text)
        o.btnSave.PerformClick()
        Assert.False(s.autoUpdate)
        Assert.Equal(5, s.autoUpdateDays)
        Assert.True(s.autoBackup)
        Assert.Equal(14, s.autoBackupDays)
        Assert.True(s.minimizeInstead)
        Assert.False(s.showSplash)
        Assert.False(s.customBrowser)
        Assert.Equal("/usr/bin/somebrowser", s.browserPath)

        ' Ticked, the day count is stored; Browse picks the custom browser.
        o = New frmOptions()
        o.Show()
        o.chkAutoUpdate.Checked = True
        o.numUpdateDays.Value = 9
        ' The file name is set beforehand, so pressing Open accepts this path.
        o.openFD.FileName = BrowserStandIn
        o.TabControl1.SelectedTab = o.tabWeb
        ' The file dialog's class can't be named here, so it is picked out by the type name
        ' DialogForm.
        Using dlg As New WhenOpen(Of Form)(Sub(d) PressButton(d, "Open"), "DialogForm")
            o.btnBrowseBrowser.PerformClick()
        End Using
        o.btnSave.PerformClick()
        Assert.True(s.autoUpdate)
        Assert.Equal(9, s.autoUpdateDays)
        Assert.True(s.customBrowser)
        Assert.Equal(BrowserStandIn, s.browserPath)
    End Sub

End Class
