' Main window of the calculator. It opens the separate tool forms and builds a profile summary
' from My.Settings and the modifier constants imported from mMain. It also runs two timers that
' report through the tray icon: a repeating hourly battle countdown and a one-shot power
' regeneration alert. The battle schedule lives in the dateNextHV fields: the timer dialog sets
' them, each expiry pushes them forward, and StartTimer and AbortTimer switch the timer and its
' labels together. Settings backup copies settings.xml out, while restore checks an XML file,
' copies it over settings.xml and restarts the application.
Imports EH_Calculator.mMain


Public Class frmMain

    ''' <summary>
    ''' When the next battle is due; HVTimer_Tick compares it with Now on every tick, and the menu
    ''' dialog, the restart item and each expiry move it forward.
    ''' </summary>
    Dim dateNextHVBattle As Date
    ''' <summary>
    ''' When the next reminder balloon is due; it is only consulted while blnHVNotify is True and
    ''' the battle time has not yet passed.
    ''' </summary>
    Dim dateNextHVNotify As Date
    ''' <summary>
    ''' Target time for the one-shot power alert, set through checkForPowerRegen and read by
    ''' PowerRegenTimer_Tick.
    ''' </summary>
    Dim datePowerRegen As Date
    ''' <summary>
    ''' Reminder interval in minutes; it is passed into the timer dialog and read back from it, so
    ''' the last accepted value is offered the next time.
    ''' </summary>
    Dim intHVNotifyMinutes As Integer = 15
    ''' <summary>
    ''' Launch mode passed to and from the timer dialog; only the value BROWSERLAUNCH opens the
    ''' browser when the countdown expires, and any other value just shows a balloon.
    ''' </summary>
    Dim intHVLaunchMode As Integer = -1
    Dim blnHVNotify As Boolean = False
    Dim blnPowerRegenNotify As Boolean = False
    Dim strHVLaunchURL As String = "http://e-hentai.org"

    ''' <summary>
    ''' This instance is never shown, so its Created stays False and the first Regen click replaces
    ''' it; later clicks reuse the open window instead of opening a second one.
    ''' </summary>
    Dim frmPowerRegen As New frmRegen

#Region "Menu Event Handlers"
    ''' <summary>
    ''' Copies the menu item's Checked state into the module flag after each click, so the flag
    ''' follows the tick mark shown in the menu.
    ''' </summary>
    Private Sub menuSaveSettings_Click(sender As Object, e As EventArgs) Handles menuSaveSettings.Click
        If menuSaveSettings.Checked Then
            mblnSaveSettings = True
        Else
            mblnSaveSettings = False
        End If
    End Sub

    ''' <summary>
    ''' After a Yes, settings.xml is deleted and the program restarts; a No leaves everything
    ''' untouched.
    ''' </summary>
    Private Sub menuClearSettings_Click(sender As Object, e As EventArgs) Handles menuClearSettings.Click
        Dim dr As DialogResult = MessageBox.Show("Are you sure you want to clear all settings?", "EH Calculator", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dr = Windows.Forms.DialogResult.Yes Then
            ' File.Delete does not throw when the file is already missing, so clearing twice in a
            ' row still reaches the restart.
            System.IO.File.Delete(Application.StartupPath & "\settings.xml")
            mblnResetSettings = True
            Application.Restart()
        End If
    End Sub

    Private Sub menuExit_Click(sender As Object, e As EventArgs) Handles menuExit.Click
        Application.Exit()
    End Sub

    Private Sub menuCheckforUpdates_Click(sender As Object, e As EventArgs) Handles menuCheckforUpdates.Click
        CheckForUpdates()
    End Sub

    Private Sub menuMyProfile_Click(sender As Object, e As EventArgs) Handles menuMyProfile.Click
        MyProfileOpen()
    End Sub

    Private Sub btnMyProfile_Click(sender As Object, e As EventArgs) Handles btnMyProfile.Click
        MyProfileOpen()
    End Sub

    ''' <summary>
    ''' Shared by the menu item and the toolbar button: the profile dialog is modal, so the summary
    ''' refresh only runs after the user closes it and sees any edited values.
    ''' </summary>
    Private Sub MyProfileOpen()
        Dim myfrmProfile As New frmProfile
        myfrmProfile.ShowDialog()
        myfrmProfile.Dispose()
        myfrmProfile = Nothing
        ' Runs after every close of the dialog, whether or not anything changed.
        UpdateProfileSummary()
    End Sub

    Private Sub menuAdditionalOptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles menuAdditionalOptionsToolStripMenuItem.Click
        Dim myfrmOptions As New frmOptions
        myfrmOptions.ShowDialog()
        myfrmOptions = Nothing
    End Sub

    ''' <summary>
    ''' Seeds the dialog with the current mode, reminder flag and interval, then copies its results
    ''' back only when it was not canceled.
    ''' </summary>
    Private Sub menuHVBattleTimer_Click(sender As Object, e As EventArgs) Handles menuHVBattleTimer.Click
        Dim myfrmHVBattleTimer As New frmHVBattleTimer
        With myfrmHVBattleTimer
            .launchMode = intHVLaunchMode
            .NotifyEnabled = blnHVNotify
            .NotifyMinutes = intHVNotifyMinutes
            .ShowDialog()
        End With
        ' A cancel leaves the running timer and every field as they were; an accepted dialog with
        ' the timer disabled stops it through AbortTimer.
        If myfrmHVBattleTimer.Canceled = False Then
            If myfrmHVBattleTimer.EnableTimer Then
                dateNextHVBattle = myfrmHVBattleTimer.NextBattle
                intHVLaunchMode = myfrmHVBattleTimer.launchMode
                blnHVNotify = myfrmHVBattleTimer.NotifyEnabled
                intHVNotifyMinutes = myfrmHVBattleTimer.NotifyMinutes
                ' The first reminder is counted from the moment the dialog is accepted, not back
                ' from the battle time; with an interval of 15, it comes 15 minutes after OK.
                dateNextHVNotify = DateTime.Now.AddMinutes(intHVNotifyMinutes)
                StartTimer()
            Else
                AbortTimer()
            End If
        End If
        myfrmHVBattleTimer = Nothing
    End Sub

    Private Sub menuRefreshSummary_Click(sender As Object, e As EventArgs) Handles menuRefreshSummary.Click
        UpdateProfileSummary()
    End Sub
    Private Sub menuBackupSettings_Click(sender As Object, e As EventArgs) Handles menuBackupSettings.Click
        BackupSettings()
    End Sub

    Private Sub menuRecoverSettings_Click(sender As Object, e As EventArgs) Handles menuRecoverSettings.Click
        RestoreSettings()
    End Sub

    Private Sub menuSaveNow_Click(sender As Object, e As EventArgs) Handles menuSaveNow.Click
        SaveSettings()
    End Sub

    Private Sub menuDocumentation_Click(sender As Object, e As EventArgs) Handles menuDocumentation.Click
        MessageBox.Show("Have not written one yet.", "EH Calculator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub


#End Region

#Region "Toolbar Event Handlers"

    Private Sub tsmExit_Click(sender As Object, e As EventArgs) Handles tsmExit.Click
        Application.Exit()
    End Sub
    Private Sub tsmStopTimer_Click(sender As Object, e As EventArgs) Handles tsmStopTimer.Click
        AbortTimer()
    End Sub

    ''' <summary>
    ''' Only acts while the timer runs, and then pushes the battle a full hour from now and restarts
    ''' the reminder interval; a stopped timer is not restarted by this item.
    ''' </summary>
    Private Sub tsmRestartTimer_Click(sender As Object, e As EventArgs) Handles tsmRestartTimer.Click
        If HVTimer.Enabled Then
            dateNextHVBattle = DateTime.Now.AddHours(1)
            dateNextHVNotify = DateTime.Now.AddMinutes(intHVNotifyMinutes)
        End If
    End Sub

    Private Sub tsmShowProgram_Click(sender As Object, e As EventArgs) Handles tsmShowProgram.Click
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub

#End Region

#Region "Tool Selection Event Handlers"
    Private Sub btnGPcalc_Click(sender As Object, e As EventArgs) Handles btnGPcalc.Click
        Dim myfrmGPTool As New frmGPTool
        myfrmGPTool.Show()
    End Sub

    Private Sub btnKarma_Click(sender As Object, e As EventArgs) Handles btnKarma.Click
        Dim myfrmKarma As New frmKarma
        myfrmKarma.Show()
    End Sub

    Private Sub btnTraining_Click(sender As Object, e As EventArgs) Handles btnTraining.Click
        Dim myfrmTraining As New frmTraining()
        myfrmTraining.Show()
    End Sub

    Private Sub menuAbout_Click(sender As Object, e As EventArgs) Handles menuAbout.Click
        Dim mySplash As New frmSplash
        With mySplash
            .Splash = False
            .ShowDialog()
        End With
    End Sub

    Private Sub btnHathCalc_Click(sender As Object, e As EventArgs) Handles btnHathCalc.Click
        Dim myHath As New frmHath()
        myHath.Show()
    End Sub

    Private Sub btnRegen_Click(sender As Object, e As EventArgs) Handles btnRegen.Click
        ' Created is False for a form that was never shown or has been closed and disposed, so
        ' closing the Regen window lets the next click build a fresh one.
        If frmPowerRegen.Created = False Then
            frmPowerRegen = New frmRegen()
            frmPowerRegen.Show()
        Else
            frmPowerRegen.Focus()
        End If
    End Sub

    Private Sub btnEHTrack_Click(sender As System.Object, e As System.EventArgs) Handles btnEHTrack.Click
        Dim myfrmEHTrack As New frmEHTrack()
        myfrmEHTrack.Show()
    End Sub

    Private Sub btnHVTool_Click(sender As Object, e As EventArgs) Handles btnHVTool.Click
        Dim myfrmHVStat As New frmHVStat()
        myfrmHVStat.Show()
    End Sub

    Private Sub btnEXPCalc_Click(sender As Object, e As EventArgs) Handles btnEXPCalc.Click
        Dim myfrmEXP As New frmEXP()
        myfrmEXP.Show()
    End Sub

#End Region

#Region "Load/Initialisation Event Handlers"

    ''' <summary>
    ''' Startup order: icons, the save flag's tick mark, an optional update prompt, an optional
    ''' backup prompt, and last the profile summary.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon_EHCalc_small
        nfiMain.Icon = My.Resources.icon_EHCalc_small
        menuSaveSettings.Checked = mblnSaveSettings
        If My.Settings.autoUpdate Then
            Dim daysSinceLastCheck As TimeSpan = DateTime.Now.Subtract(My.Settings.lastUpdateCheck)
            ' A check is offered once the gap since the last check reaches the configured number
            ' of days; with autoUpdateDays 7, a last check 7.5 days ago prompts and one 6 days ago
            ' does not.
            If daysSinceLastCheck.TotalDays >= My.Settings.autoUpdateDays Then
                Dim dr As DialogResult = MessageBox.Show("I am about to check for updates, is this ok?", "EH Calculator Update", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If dr = Windows.Forms.DialogResult.Yes Then
                    CheckForUpdates()
                Else
                    MessageBox.Show("Not checking for updates.", "EH Calculator Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        End If
        If My.Settings.autoBackup Then
            Dim daysSinceLastBackup As TimeSpan = DateTime.Now.Subtract(My.Settings.lastBackup)
            ' Same day-count test as the update check, but measured from lastBackup, which
            ' BackupSettings only moves forward after a successful copy.
            If daysSinceLastBackup.TotalDays >= My.Settings.autoBackupDays Then
                Dim act As DialogResult = MessageBox.Show("Would you like to make a backup of your settings?", _
                                                          "EH Calculator Backup", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If act = Windows.Forms.DialogResult.Yes Then
                    BackupSettings()
                End If
            End If

        End If
        UpdateProfileSummary()
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close by the user is turned into a minimize; Application.Exit from the menus
        ' closes with another reason and still ends the program.
        If My.Settings.minimizeInstead And e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub frmMain_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
            ' The flag is cleared before the balloon is shown, so the hint about the tray appears
            ' only on the first minimize ever.
            If My.Settings.firstMinimize Then
                My.Settings.firstMinimize = False
                nfiMain.ShowBalloonTip(10000, "EH Calculator", "The program has now minimized to the system tray. Click here to restore it.", ToolTipIcon.Info)
            End If
        End If
    End Sub

    Private Sub nfiMain_MouseClick(sender As Object, e As MouseEventArgs) Handles nfiMain.MouseClick
        If e.Button = MouseButtons.Left Then
            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
            Me.Focus()
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Runs on each HVTimer tick: it shows the time left in the label and the tray tooltip, handles
    ''' expiry, and otherwise sends due reminders.
    ''' </summary>
    Private Sub HVTimer_Tick(sender As Object, e As EventArgs) Handles HVTimer.Tick
        Dim ts As TimeSpan = dateNextHVBattle.Subtract(DateTime.Now)
        Dim tsNotify As TimeSpan = dateNextHVNotify.Subtract(DateTime.Now)
        ' ts.Hours is the hour part only, so 1h 5m 30s left shows as "1h 5m 30s" while anything
        ' under an hour drops the hour field.
        Dim intHoursToBattle As Integer = ts.Hours
        ' The minute count rounds up, so 90 seconds left becomes 2 and 30 seconds becomes 1, which
        ' picks the singular text below.
        Dim intMinutesToBattle As Integer = CInt(Math.Ceiling(ts.TotalMinutes))
        Dim intMinutesPartToBattle As Integer = ts.Minutes
        Dim intSecondsToBattle As Integer = ts.Seconds


        Dim strDuration As String
        If intHoursToBattle > 0 Then
            strDuration = intHoursToBattle.ToString & "h " & intMinutesPartToBattle.ToString & "m " & intSecondsToBattle.ToString & "s"
        Else
            strDuration = intMinutesPartToBattle.ToString & "m " & intSecondsToBattle.ToString & "s"
        End If
        lblHVTimer.Text = strDuration
        nfiMain.Text = "EH Calculator" & vbNewLine & "Next HV Battle in: " & strDuration
        ' The timer is stopped while the next battle is scheduled and started again afterward, so
        ' the launch code runs once per expiry.
        If ts.TotalSeconds <= 0 Then
            HVTimer.Stop()
            ' A custom browser gets the address as its argument, while the default path lets the
            ' shell open the address with its registered handler.
            If intHVLaunchMode = BROWSERLAUNCH Then
                If My.Settings.customBrowser Then
                    Dim pI As New ProcessStartInfo()
                    pI.FileName = My.Settings.browserPath
                    pI.Arguments = strHVLaunchURL
                    Process.Start(pI)
                Else
                    Process.Start(strHVLaunchURL)
                End If
                nfiMain.ShowBalloonTip(5000, "HV Battle Alert!", "It is time for your hourly HV Battle!", ToolTipIcon.Info)
                ' After a launch, the next battle is set 60.5 minutes out and the next reminder
                ' half a minute later than its usual interval.
                dateNextHVBattle = DateTime.Now.AddMinutes(60.5)
                dateNextHVNotify = DateTime.Now.AddMinutes(intHVNotifyMinutes + 0.5)
            Else
                nfiMain.ShowBalloonTip(20000, "HV Battle Alert!", "It is time for your hourly HV Battle!", ToolTipIcon.Info)
                ' Without a launch, the next battle is set 62 minutes out and the next reminder is
                ' also shifted by 2 minutes.
                dateNextHVBattle = DateTime.Now.AddMinutes(62)
                dateNextHVNotify = DateTime.Now.AddMinutes(intHVNotifyMinutes + 2)
            End If
            HVTimer.Start()
        Else
            If blnHVNotify AndAlso tsNotify.TotalSeconds <= 0 Then
                ' Uses the rounded-up minute count, so the singular text covers both 1 and any
                ' value at or below it.
                If intMinutesToBattle <= 1 Then
                    nfiMain.ShowBalloonTip(10000, "HV Battle Timer", intMinutesToBattle.ToString & " minute till next Battle", ToolTipIcon.None)
                Else
                    nfiMain.ShowBalloonTip(10000, "HV Battle Timer", intMinutesToBattle.ToString & " minutes till next Battle", ToolTipIcon.None)
                End If
                dateNextHVNotify = DateTime.Now.AddMinutes(intHVNotifyMinutes)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enables the timer and shows the countdown labels together; HVTimer_Tick expects
    ''' dateNextHVBattle to be set before this runs.
    ''' </summary>
    Private Sub StartTimer()
        HVTimer.Enabled = True
        HVTimer.Start()
        lblRandomEncounterLabel.Visible = True
        lblHVTimer.Visible = True

    End Sub

    ''' <summary>
    ''' Stops the timer, hides the countdown labels, and brings the window back from the tray, so
    ''' stopping from the tray menu also restores the window.
    ''' </summary>
    Private Sub AbortTimer()

        HVTimer.Stop()
        HVTimer.Enabled = False
        lblRandomEncounterLabel.Visible = False
        lblHVTimer.Visible = False
        ' Making the window visible is needed because minimizing hides it.
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal

    End Sub

    ''' <summary>
    ''' Arms or disarms the one-shot power alert; arming replaces any earlier target time.
    ''' </summary>
    Public Sub checkForPowerRegen(activate As Boolean, powerRegenDate As DateTime)
        If activate Then
            blnPowerRegenNotify = True
            datePowerRegen = powerRegenDate
            PowerRegenTimer.Enabled = True
            PowerRegenTimer.Start()
        Else
            blnPowerRegenNotify = False
            PowerRegenTimer.Stop()
            PowerRegenTimer.Enabled = False
        End If
    End Sub

    Private Sub PowerRegenTimer_Tick(sender As Object, e As EventArgs) Handles PowerRegenTimer.Tick
        ' A tick still queued after disarming does nothing.
        If blnPowerRegenNotify = False Then Exit Sub
        Dim ts As TimeSpan = datePowerRegen.Subtract(Now)
        ' Fires once less than a second remains, or once the target has already passed, then
        ' disarms itself so the balloon is not repeated.
        If ts.TotalSeconds < 1 Then
            ' sort out notifications
            nfiMain.ShowBalloonTip(10000, "EH Calc: Power Regen", "Your power on e-hentai.org is now fully recharged.", ToolTipIcon.Info)
            blnPowerRegenNotify = False
            PowerRegenTimer.Stop()
            PowerRegenTimer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds every label of the profile summary from saved settings. It returns early with "N/A"
    ''' when no registration date has been set.
    ''' </summary>
    Private Sub UpdateProfileSummary()
        Dim datePageStart As Date = Date.Parse("1/1/2005")
        Dim tsdateReg As TimeSpan = My.Settings.dateReg.Subtract(datePageStart)
        ' A registration date less than an hour after the start date is treated as unset, which
        ' also catches an empty default date that lies before it.
        If tsdateReg.TotalHours < 1 Then
            lblDaysRegistered.Text = "N/A"
            ToolTips.SetToolTip(lblDaysRegistered, "Set Date Registered in Profile Please")
            Exit Sub
        End If

        Dim tsDateRegFromNow As TimeSpan = Now.Subtract(My.Settings.dateReg)
        ' The label shows whole days, and the tooltip shows the same span to one decimal.
        lblDaysRegistered.Text = Math.Floor(tsDateRegFromNow.TotalDays).ToString("#,#")
        ToolTips.SetToolTip(lblDaysRegistered, tsDateRegFromNow.TotalDays.ToString("#,#.#"))

        ' The EXP value starts as a multiplier of 1, the power value as a bonus fraction of 0,
        ' and the misc limit at a base of 5.
        Dim dblMultEXP As Double = 1
        Dim dblMultPower As Double = 0.0
        Dim dblMiscLimitBase As Double = MISCPOST_BASE

        Dim dblCred As Double = 0

        ' Calculate Aura
        If My.Settings.redAuraChecked = True Then dblMultEXP += EXPMOD_REDAURA : dblMultPower += PMOD_REDAURA
        ' Each colored aura adds to both the EXP multiplier and the power bonus, so any number of
        ' them stack.
        If My.Settings.orangeAuraChecked = True Then dblMultEXP += EXPMOD_ORANGEAURA : dblMultPower += PMOD_ORANGEAURA
        If My.Settings.yellowAuraChecked = True Then dblMultEXP += EXPMOD_YELLOWAURA : dblMultPower += PMOD_YELLOWAURA
        If My.Settings.greenAuraChecked = True Then dblMultEXP += EXPMOD_GREENAURA : dblMultPower += PMOD_GREENAURA
        If My.Settings.blueAuraChecked = True Then dblMultEXP += EXPMOD_BLUEAURA : dblMultPower += PMOD_BLUEAURA
        If My.Settings.indigoAuraChecked = True Then dblMultEXP += EXPMOD_INDIGOAURA : dblMultPower += PMOD_INDIGOAURA
        If My.Settings.violetAuraChecked = True Then dblMultEXP += EXPMOD_VIOLETAURA : dblMultPower += PMOD_VIOLETAURA
        If My.Settings.blackAuraChecked = True Then dblMultEXP += EXPMOD_BLACKAURA : dblMultPower += PMOD_BLACKAURA
        If My.Settings.whiteAuraChecked = True Then dblMultEXP += EXPMOD_WHITEAURA : dblMultPower += PMOD_WHITEAURA
        If My.Settings.rainbowAuraChecked = True Then dblMultEXP += EXPMOD_RAINBOWAURA : dblMultPower += PMOD_RAINBOWAURA
        ' Tier auras assign dblCred instead of adding to it, so the last checked tier wins, while
        ' the misc limit base adds up across tiers. For example, bronze and gold checked together
        ' give dblCred 1000 and a base of 5 + 25 + 100 = 130.
        If My.Settings.bronzeAuraChecked = True Then dblMultEXP += EXPMOD_BRONZEAURA : dblMultPower += PMOD_BRONZEAURA : dblCred = DAWN_BRONZE : dblMiscLimitBase += MISCPOST_BRONZE
        If My.Settings.silverAuraChecked = True Then dblMultEXP += EXPMOD_SILVERAURA : dblMultPower += PMOD_SILVERAURA : dblCred = DAWN_SILVER : dblMiscLimitBase += MISCPOST_SILVER
        If My.Settings.goldAuraChecked = True Then dblMultEXP += EXPMOD_GOLDAURA : dblMultPower += PMOD_GOLDAURA : dblCred = DAWN_GOLD : dblMiscLimitBase += MISCPOST_GOLD
        If My.Settings.triAuraChecked = True Then dblMultEXP += EXPMOD_TRIAURA : dblMultPower += PMOD_TRIAURA : dblCred = DAWN_TRI : dblMiscLimitBase += MISCPOST_TRI
        If My.Settings.quintAuraChecked = True Then dblMultEXP += EXPMOD_QUINTAURA : dblMultPower += PMOD_QUINTAURA : dblCred = DAWN_QUINT : dblMiscLimitBase += MISCPOST_QUINT
        If My.Settings.septuaAuraChecked = True Then dblMultEXP += EXPMOD_SEPTUAAURA : dblMultPower += PMOD_SEPTUAAURA : dblCred = DAWN_SEPTUA : dblMiscLimitBase += MISCPOST_SEPTUA
        If My.Settings.catgirlAuraChecked = True Then dblMultEXP += EXPMOD_CATGIRLAURA : dblMultPower += PMOD_CATGIRLAURA : dblCred = DAWN_CATGIRL : dblMiscLimitBase += MISCPOST_CATGIRL

        ' calculate awards.
        If My.Settings.awardCookie = True Then dblMultEXP += EXPMOD_COOKIE : dblMultPower += PMOD_COOKIE : dblCred += DAWN_COOKIE
        ' Awards add to dblCred with +=, unlike the tier auras, so their credit values stack on
        ' top of whichever tier was last assigned.
        If My.Settings.awardTwin = True Then dblMultEXP += EXPMOD_TWIN : dblMultPower += PMOD_TWIN : dblCred += DAWN_TWIN
        If My.Settings.awardDull = True Then dblMultEXP += EXPMOD_DULL : dblMultPower += PMOD_DULL : dblCred += DAWN_DULL
        If My.Settings.awardGoldenAt = True Then dblMultEXP += EXPMOD_GOLDENAT
        If My.Settings.awardYellowCrystal = True Then dblMultEXP += EXPMOD_YELLOWCRYSTAL : dblMultPower += PMOD_YELLOWCRYSTAL : dblCred += DAWN_YELLOWCRYSTAL
        If My.Settings.awardBlueCrystal = True Then dblMultEXP += EXPMOD_BLUECRYSTAL : dblMultPower += PMOD_BLUECRYSTAL : dblCred += DAWN_BLUECRYSTAL
        If My.Settings.awardPurpleCrystal = True Then dblMultEXP += EXPMOD_PURPLECRYSTAL : dblMultPower += PMOD_PURPLECRYSTAL : dblCred += DAWN_PURPLECRYSTAL
        If My.Settings.awardHand = True Then dblMultEXP += EXPMOD_SNOWFLAKEHAND : dblCred += DAWN_SNOWFLAKEHAND
        If My.Settings.awardPride = True Then dblMultEXP += EXPMOD_SNOWFLAKEPRIDE : dblCred += DAWN_SNOWFLAKEPRIDE
        If My.Settings.awardEsteem = True Then dblMultEXP += EXPMOD_SNOWFLAKEESTEEM : dblCred += DAWN_SNOWFLAKEESTEEM

        ' Any total under 200, including zero when nothing is checked, is replaced by the
        ' DAWN_NONE default instead of being kept.
        If dblCred < 200 Then dblCred = DAWN_NONE ' define default for no awards


        ' Calculate Perks
        Dim dblMultEXPPerk As Double = 1
        ' Only one EXP perk can match; an unknown or unset value leaves the perk factor at 1.
        Select Case My.Settings.expPerk
            Case MODE_ORGANIZEDMIND : dblMultEXPPerk += EXPMOD_ORGANIZEDMIND
            Case MODE_DISCIPLINEDLEARNER : dblMultEXPPerk += EXPMOD_DISCIPLINEDLEARNER
            Case MODE_THINKINGCAP : dblMultEXPPerk += EXPMOD_THINKINGCAP
            Case MODE_MENTATS : dblMultEXPPerk += EXPMOD_MENTATS
            Case MODE_LEARNINGCHIP : dblMultEXPPerk += EXPMOD_LEARNINGCHIP
            Case MODE_CYBERNETICBRAIN : dblMultEXPPerk += EXPMOD_CYBERNETICBRAIN
        End Select

        ' Calculate Toplists
        Dim dblToplistout As Double = EXP_TOPLIST(My.Settings.toplistGallery) + _
                                      EXP_TOPLIST(My.Settings.toplistUploader) + _
                                      EXP_TOPLIST(My.Settings.toplistTagging) + _
                                      EXP_TOPLIST(My.Settings.toplistHath) + _
                                      EXP_TOPLIST(My.Settings.toplistEHTracker) + _
                                      EXP_TOPLIST(My.Settings.toplistCleanup) + _
                                      EXP_TOPLIST(My.Settings.toplistReviewer)

        ' Calculate Powers
        Dim dblMultPost As Double = 0
        ' Convert.ToInt32 rounds the setting to a whole number; zero or a negative average gives
        ' no posting bonus.
        Dim intAvgPost As Integer = Convert.ToInt32(My.Settings.numAvgPost)
        If intAvgPost > 0 Then
            ' The posting bonus grows with the logarithm and is capped at 100: an average of 10
            ' gives 50, 100 gives 100, and 1000 would give 150 but is capped to 100.
            dblMultPost = 50 * Math.Log10(intAvgPost)
            If dblMultPost > 100 Then
                dblMultPost = 100
            End If
        Else
            dblMultPost = 0
        End If

        ' Calculate total EXP bonus.
        Dim dblEXPBonus As Double = (dblMultEXP * (1 + Convert.ToDouble(My.Settings.expSkills) * EXPMOD_EXPSKILL _
                                     + Convert.ToDouble(My.Settings.adeptLearner) * EXPMOD_ADEPTLEARNER _
                                     + dblMultPost / 100 _
                                     + dblToplistout)) * dblMultEXPPerk
        ' The product is a factor, so subtracting 1 turns it into a bonus fraction; a product of
        ' 1.25 becomes 0.25 and is shown as "25%".
        dblEXPBonus -= 1 ' Grab figure as ASC uses too.

        ' Only one credit perk can match; with none, the factor stays at 1 and the shown credit
        ' bonus is 0%.
        Dim dblCredBonus = 1.0
        Select Case My.Settings.creditPerk
            Case MODE_PENNYPINCHER : dblCredBonus += CMOD_PENNYPINCHER
            Case MODE_FRUGALITY : dblCredBonus += CMOD_FRUGALITY
            Case MODE_MASTERMISER : dblCredBonus += CMOD_MASTERMISER
            Case MODE_STOCKOPTIONS : dblCredBonus += CMOD_STOCKOPTIONS
            Case MODE_SHORTSELLER : dblCredBonus += CMOD_SHORTSELLER
            Case MODE_GOLDENHANDSHAKE : dblCredBonus += CMOD_GOLDENHANDSHAKE
        End Select

        ' The credit total uses the full factor, rounded to whole credits, before the factor is
        ' reduced to a bonus fraction for display.
        Dim dblDOANDOut As Double = Math.Round(dblCred * dblCredBonus)
        dblCredBonus -= 1

        ' The power tank setting is halved as a Decimal and then shown as a base power bonus; a
        ' tank of 7 shows as "+ 3.5".
        Dim dblPower As Double = Convert.ToDouble(Decimal.Divide(My.Settings.powerTank, 2))

        ' Misc limit is its base, plus 25 per miscPosting, plus one per 8 days registered.
        ' For example, 5 + 2 * 25 + 800 / 8 = 155.
        Dim dblMiscLimit As Double = dblMiscLimitBase
        dblMiscLimit += Convert.ToDouble(My.Settings.miscPosting) * MISCPOST_TRAINING + tsDateRegFromNow.TotalDays * MISCPOST_DAY


        ' From here on, the computed values are only formatted into the summary labels.
        lblLvl.Text = My.Settings.henjutsuLevel.ToString
        lblEXPBonus.Text = dblEXPBonus.ToString("0.#%")
        lblCreditBonus.Text = dblCredBonus.ToString("0.#%")
        lblPowerBaseBonus.Text = "+ " & dblPower.ToString("0.#")
        lblPowerBonus.Text = dblMultPower.ToString("0.#%")
        lblDOAND.Text = dblDOANDOut.ToString("#,#") & " C"
        lblMiscLimit.Text = dblMiscLimit.ToString("0.##")
    End Sub

    ''' <summary>
    ''' Suggests Documents and a timestamped name when the dialog has none, then copies settings.xml
    ''' to the chosen path.
    ''' </summary>
    Public Sub BackupSettings()
        If saveFD.InitialDirectory.Length < 2 Then
            saveFD.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        End If

        ' The escaped characters in the format string are kept as literal text, giving a name of
        ' the form "yyyy-MM-dd HHmm" after the prefix.
        If saveFD.FileName.Length < 2 Then saveFD.FileName = "EH Calc v3 Backup " & DateTime.Now.ToString("yyyy\-MM\-dd\ HHmm")
        Dim dr As DialogResult = saveFD.ShowDialog()
        If dr = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If saveFD.FileName.Length > 2 Then
            ' My.Settings.Save runs before the copy, and the copy reads settings.xml as it stands
            ' afterward.
            My.Settings.Save()
            Dim settingsFile As String = saveFD.FileName

            Dim dataFile As String = Application.StartupPath & "\settings.xml"
            If System.IO.File.Exists(dataFile) Then
                Try
                    ' Overwrites an existing file at the target, and lastBackup is only updated
                    ' when the copy succeeds.
                    System.IO.File.Copy(dataFile, settingsFile, True)
                    My.Settings.lastBackup = Now
                Catch ex As Exception
                    MessageBox.Show("There was an error backing up settings." & vbNewLine & ex.Message, "EH Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                MessageBox.Show("I was not able to backup settings as there were no settings to backup.", "EH calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Else
            MessageBox.Show("Bad File Name, aborting", "EH calculator", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Checks that the chosen file is XML with the expected marker node, copies it over
    ''' settings.xml, and restarts so the program starts again with the restored file.
    ''' </summary>
    Public Sub RestoreSettings()
        If openFD.InitialDirectory.Length < 2 Then
            openFD.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        End If

        Dim dr As DialogResult = openFD.ShowDialog()
        If dr = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' Ok we are good!
        Dim importFile As String = openFD.FileName
        Dim dataFile As String = Application.StartupPath & "\settings.xml"
        If System.IO.File.Exists(importFile) Then
            Dim xmlSettingsFile As New System.Xml.XmlDocument
            ' With no resolver, Load does not fetch any external resources that the file refers
            ' to.
            xmlSettingsFile.XmlResolver = Nothing
            Try
                xmlSettingsFile.Load(importFile)
            Catch ex As System.Xml.XmlException
                MessageBox.Show("The file you specified does not appear to be a valid EH Calculator v3 settings file.", "EH Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' do our due diligence
            Dim isVerNode As System.Xml.XmlNode = xmlSettingsFile.SelectSingleNode("EHCalc/isEHCalcv3SettingFile")
            If isVerNode Is Nothing Then
                MessageBox.Show("The file you specified does not appear to be a valid EH Calculator v3 settings file.", "EH Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim isVerCheck As String = isVerNode.InnerText.Trim
            ' Any text containing "True" passes, and the check is case-sensitive.
            If isVerCheck.Length < 1 Or Not isVerCheck.Contains("True") Then
                MessageBox.Show("The file you specified does not appear to be a valid EH Calculator v3 settings file.", "EH Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Try
                ' The restart below runs even when this copy fails.
                System.IO.File.Copy(importFile, dataFile, True)
            Catch ex As Exception
                MessageBox.Show("There was an error restoring settings." & vbNewLine & ex.Message, "EH Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' The flag is raised before Application.Restart, the same order used by the
            ' clear-settings handler.
            mblnResetSettings = True
            Application.Restart()
        Else
            MessageBox.Show("No such file exists!", "EH Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

End Class
