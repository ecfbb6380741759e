Imports System.Reflection

''' <summary>
''' Drives the main window through its menus, tray items and battle timer, checking labels, settings
''' and private fields afterwards. Modal dialogs and message boxes are handled by WhenOpen and
''' MessageBoxAnswerer, whose timers act while the menu click that opened them is still blocked.
''' Private state, such as the next battle and reminder times, is read and written through
''' reflection. HVTimer_Tick is invoked directly, so each tick's effect can be checked without
''' waiting for the real timer. Each test starts from ResetSettings, and browser launches are
''' checked by reading the log file that UseBrowserStandIn sets up.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Returns the field's value as Object, so callers cast or compare it themselves; a wrong name
    ''' makes PrivateField return Nothing and this call throw.
    ''' </summary>
    Private Shared Function Field(m As frmMain, name As String) As Object
        Return PrivateField(m, name).GetValue(m)
    End Function

    ''' <summary>Sets the next battle and runs one tick of the main window's battle timer.</summary>
    Private Shared Sub Tick(m As frmMain, nextBattle As Date)
        ' Placing the battle at any offset from now lets one tick stand for any moment of the
        ' countdown; the handler gets a Nothing sender.
        PrivateField(m, "dateNextHVBattle").SetValue(m, nextBattle)
        GetType(frmMain).GetMethod("HVTimer_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {Nothing, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ProfileSummaryFromSettings()
        ResetSettings()
        Dim s = EH_Calculator.My.Settings
        Dim m As New frmMain()
        m.Show()
        ' With freshly reset settings the days label shows N/A rather than a count.
        Assert.Equal("N/A", m.lblDaysRegistered.Text)
        s.dateReg = Date.Now.AddDays(-800)
        s.redAuraChecked = True
        s.blackAuraChecked = True
        s.goldAuraChecked = True
        s.awardTwin = True
        s.awardHand = True
        s.expPerk = 2
        s.creditPerk = 3
        s.toplistGallery = 1
        s.toplistUploader = 2
        s.numAvgPost = 1000
        s.expSkills = 10
        s.adeptLearner = 5
        s.powerTank = 7
        s.miscPosting = 2
        s.henjutsuLevel = 42
        ' The settings above change after the window is shown, so the labels only pick them up
        ' when Refresh Summary is clicked.
        m.menuRefreshSummary.PerformClick()
        Assert.Equal("800", m.lblDaysRegistered.Text)
        Assert.Equal("42", m.lblLvl.Text)
        ' EXP: auras and awards 1 + 0.07 + 0.5 + 1 + 1 + 1 = 4.57; times 1 + skills 0.3 + adept
        ' 0.05 + posts 50 * log10(1000) capped at 100% + toplists 0.5 + 0.4 = 3.25; times perk 1.2;
        ' less 1: 16.823.
        Assert.Equal("1682.3%", m.lblEXPBonus.Text)
        ' Credit perk 3 shows as 4%, the factor applied to the Dawn total below.
        Assert.Equal("4%", m.lblCreditBonus.Text)
        ' Dawn: gold 1000 + twin 200 + hand 500 = 1700, * 1.04 = 1768.
        Assert.Equal("1,768 C", m.lblDOAND.Text)
        Assert.Equal("+ 3.5", m.lblPowerBaseBonus.Text)
        ' Power: 0.07 + 0.25 + 1 + 1 (the Snowflake Hand gives none).
        Assert.Equal("232%", m.lblPowerBonus.Text)
        ' Misc limit: 5 + 100 (gold) + 2 * 25 + 800 / 8 = 255.
        Assert.Equal("255", m.lblMiscLimit.Text)
        ' Awards under 200 credits give the default 5.
        s.goldAuraChecked = False
        s.awardTwin = False
        s.awardHand = False
        s.awardDull = True
        m.menuRefreshSummary.PerformClick()
        Assert.Equal("5 C", m.lblDOAND.Text)
        m.Close()
    End Sub

    <Fact>
    Public Sub SaveSettingsToggleAndDocumentation()
        ResetSettings()
        ' LoadSettings runs so that mblnSaveSettings and the menu check start from the stored
        ' settings.
        mMain.LoadSettings()
        Dim m As New frmMain()
        m.Show()
        Assert.True(m.menuSaveSettings.Checked)
        ' Each click flips the module flag mMain.mblnSaveSettings, not just the menu's check mark.
        m.menuSaveSettings.PerformClick()
        Assert.False(mMain.mblnSaveSettings)
        m.menuSaveSettings.PerformClick()
        Assert.True(mMain.mblnSaveSettings)
        ' Given no answers, the answerer closes each box with OK and records its text.
        Using boxes As New MessageBoxAnswerer()
            m.menuDocumentation.PerformClick()
            Assert.Equal({"Have not written one yet."}, boxes.Seen)
        End Using
        m.Close()
    End Sub

    <Fact>
    Public Sub StartUpPromptsComeOnceTheirDaysHavePassed()
        ResetSettings()
        Dim s = EH_Calculator.My.Settings
        s.autoUpdate = True
        s.autoUpdateDays = 7
        ' 6.9 and 2.9 days are just short of the 7 and 3 day thresholds, so neither prompt may
        ' appear.
        s.lastUpdateCheck = Date.Now.AddDays(-6.9)
        s.autoBackup = True
        s.autoBackupDays = 3
        s.lastBackup = Date.Now.AddDays(-2.9)
        Using boxes As New MessageBoxAnswerer()
            Dim m As New frmMain()
            m.Show()
            m.Close()
            Assert.Empty(boxes.Seen)
        End Using
        ' Now the full day counts have passed, so both prompts come.
        s.lastUpdateCheck = Date.Now.AddDays(-7)
        s.lastBackup = Date.Now.AddDays(-3)
        ' Answers are used in order: No refuses the update check, OK closes the notice that
        ' follows, and No declines the backup; Seen also shows the update prompt comes first.
        Using boxes As New MessageBoxAnswerer(DialogResult.No, DialogResult.OK, DialogResult.No)
            Dim m As New frmMain()
            m.Show()
            m.Close()
            Assert.Equal({"I am about to check for updates, is this ok?", "Not checking for updates.", "Would you like to make a backup of your settings?"}, boxes.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub MinimizeToTrayAndShowProgram()
        ResetSettings()
        ' With this option on, closing the window minimizes it instead of disposing it.
        EH_Calculator.My.Settings.minimizeInstead = True
        Dim m As New frmMain()
        m.Show()
        ' A user close is turned into a minimize: the window stays. (Under Xvfb, with no window
        ' manager, the minimize itself and so the hide that follows it can't be seen.)
        m.Close()
        Assert.False(m.IsDisposed)
        ' Hidden by hand, the window is brought back by the tray's Show Program item in the Normal
        ' state.
        m.Hide()
        m.tsmShowProgram.PerformClick()
        Assert.True(m.Visible)
        Assert.Equal(FormWindowState.Normal, m.WindowState)
        ' Once the option is off, Close disposes the window.
        EH_Calculator.My.Settings.minimizeInstead = False
        m.Close()
        Assert.True(m.IsDisposed)
    End Sub

    <Fact>
    Public Sub BattleTimerDialogTicksAndTrayMenu()
        ResetSettings()
        Dim log As String = UseBrowserStandIn()
        Dim m As New frmMain()
        m.Show()
        ' Start: the next battle an hour ahead, with the reminder every 20 minutes.
        Using dlg As New WhenOpen(Of frmHVBattleTimer)(Sub(t)
                                                           t.chkReminder.Checked = True
                                                           t.numMinutes.Value = 20
                                                           t.btnStart.PerformClick()
                                                       End Sub)
            m.menuHVBattleTimer.PerformClick()
        End Using
        Assert.True(m.HVTimer.Enabled)
        Assert.True(m.lblHVTimer.Visible)
        Dim nextBattle As Date = Field(m, "dateNextHVBattle")
        ' The range allows for the time spent between Start and this check.
        Assert.InRange((nextBattle - Date.Now).TotalMinutes, 59.9, 60)
        Assert.Equal(20, Field(m, "intHVNotifyMinutes"))
        ' Cancel leaves the running timer as it was.
        Using dlg As New WhenOpen(Of frmHVBattleTimer)(Sub(t) t.btnCancel.PerformClick())
            m.menuHVBattleTimer.PerformClick()
        End Using
        Assert.True(m.HVTimer.Enabled)
        Assert.Equal(nextBattle, Field(m, "dateNextHVBattle"))

        ' A tick writes the time left.
        Tick(m, Date.Now.AddMinutes(10).AddSeconds(30.5))
        Assert.Equal("10m 30s", m.lblHVTimer.Text)
        Tick(m, Date.Now.AddMinutes(70).AddSeconds(30.5))
        Assert.Equal("1h 10m 30s", m.lblHVTimer.Text)
        ' A reminder that is due repeats 20 minutes on.
        PrivateField(m, "dateNextHVNotify").SetValue(m, Date.Now.AddSeconds(-1))
        Tick(m, Date.Now.AddMinutes(30))
        Assert.InRange((CDate(Field(m, "dateNextHVNotify")) - Date.Now).TotalMinutes, 19.9, 20)
        ' Battle time with browser launch: the site goes to the browser, next battle at 60.5.
        Tick(m, Date.Now.AddSeconds(-1))
        Assert.Equal("http://e-hentai.org", BrowserLog(log))
        ' The lower bound allows for the time spent launching the browser and reading its log.
        Assert.InRange((CDate(Field(m, "dateNextHVBattle")) - Date.Now).TotalMinutes, 60.4, 60.5)
        Assert.True(m.HVTimer.Enabled)
        ' Tray Restart Timer: a full hour again.
        m.tsmRestartTimer.PerformClick()
        Assert.InRange((CDate(Field(m, "dateNextHVBattle")) - Date.Now).TotalMinutes, 59.9, 60)
        ' Notice only: the next battle at 62.
        Using dlg As New WhenOpen(Of frmHVBattleTimer)(Sub(t)
                                                           t.rdoNotify.Checked = True
                                                           t.btnStart.PerformClick()
                                                       End Sub)
            m.menuHVBattleTimer.PerformClick()
        End Using
        Tick(m, Date.Now.AddSeconds(-1))
        Assert.InRange((CDate(Field(m, "dateNextHVBattle")) - Date.Now).TotalMinutes, 61.9, 62)
        ' Tray Stop Timer stops it; Abort in the dialog does too.
        m.tsmStopTimer.PerformClick()
        Assert.False(m.HVTimer.Enabled)
        Assert.False(m.lblHVTimer.Visible)
        ' Started with the dialog's current choices, the timer runs again after the tray stop.
        Using dlg As New WhenOpen(Of frmHVBattleTimer)(Sub(t) t.btnStart.PerformClick())
            m.menuHVBattleTimer.PerformClick()
        End Using
        Assert.True(m.HVTimer.Enabled)
        Using dlg As New WhenOpen(Of frmHVBattleTimer)(Sub(t) t.btnAbort.PerformClick())
            m.menuHVBattleTimer.PerformClick()
        End Using
        Assert.False(m.HVTimer.Enabled)
        m.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsVersionAndLinks()
        ResetSettings()
        Dim log As String = UseBrowserStandIn()
        Dim m As New frmMain()
        ' Filled inside the action, because the splash form is closed before the menu click
        ' returns.
        Dim seen As String = ""
        Using dlg As New WhenOpen(Of frmSplash)(Sub(a)
                                                    seen = String.Join("|", a.lblVersion.Text, a.lblProductName.Text, a.lblLoading.Visible, a.lnkEH.Visible, a.lnkSupport.Visible, a.lnkKarma.Visible)
                                                    ' OnLinkClicked is protected, so it is invoked
                                                    ' through reflection to raise LinkClicked on the
                                                    ' first link as a user click would.
                                                    GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a.lnkEH, {New LinkLabelLinkClickedEventArgs(a.lnkEH.Links(0))})
                                                    a.Close()
                                                End Sub)
            m.menuAbout.PerformClick()
        End Using
        ' Opened from About, the splash hides its loading label and shows all three links.
        Assert.Equal("Version 3.0.0.0|EH Calculator|False|True|True|True", seen)
        Assert.Equal("http://e-hentai.org", BrowserLog(log))
    End Sub

End Class
