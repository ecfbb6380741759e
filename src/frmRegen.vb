' Tracks a resource that regrows in ten-minute steps, shows when it will be full and counts down
' live. On load the form restores its values from My.Settings, and if a countdown was left
' running, LoadTime credits the ticks that passed while it was closed and then resumes the timer;
' on closing everything is written back. btnCalc_Click sets the rate, aligns nextTick to the next
' ten-minute clock mark through GetNextTick, derives finalTick and starts the timer. Each timer
' tick calls UpdateTime, which adds the rate for every mark passed and refreshes the display. The
' main form is told through checkForPowerRegen whether a countdown is active and when it ends.
Imports System
Imports System.Convert
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms
Imports System.Math

Public Class frmRegen
    Dim lastTick As DateTime
    Dim nextTick As DateTime
    Dim finalTick As DateTime
    Dim dblCurrent As Double
    Dim dblMax As Double
    ''' <summary>
    ''' Amount added per ten-minute tick; it is saved so that a restored countdown keeps the rate it
    ''' was calculated with.
    ''' </summary>
    Dim dblRate As Double
    ''' <summary>
    ''' True while a countdown is unfinished. On load it decides whether saved tick times are
    ''' replayed, and it picks which setting holds the max value.
    ''' </summary>
    Dim blnCheckTickOnLoad As Boolean
    Dim blnUpdateProgressBar As Boolean
    Dim blnPercentMode As Boolean

    ' -------------------
    ' Main Event Handlers
    ' -------------------
    Private Sub frmRegen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon_EHCalc_small
        Me.Location = My.Settings.powerRegenPosition

        numCurrent.Value = My.Settings.currentPower
        numRegen.Value = My.Settings.regenLevel

        dblRate = My.Settings.powerRegRate
        blnPercentMode = My.Settings.powerPercentMode

        blnCheckTickOnLoad = My.Settings.checkTick

        ' Saved tick times only matter for a countdown that was left running, so the max is kept
        ' in a separate setting for each case.
        If blnCheckTickOnLoad Then
            numMax.Value = My.Settings.maxPower
            lastTick = My.Settings.lastTick
            nextTick = My.Settings.nextTick
            finalTick = My.Settings.finalTick
            LoadTime()
        Else
            numMax.Value = My.Settings.numPower
        End If
    End Sub

    Private Sub frmRegen_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.powerRegenPosition = Me.Location
        My.Settings.currentPower = numCurrent.Value

        If blnCheckTickOnLoad Then
            My.Settings.maxPower = numMax.Value
        Else
            My.Settings.numPower = numMax.Value
        End If

        My.Settings.regenLevel = numRegen.Value
        My.Settings.checkTick = blnCheckTickOnLoad

        My.Settings.nextTick = nextTick
        My.Settings.finalTick = finalTick

        My.Settings.powerRegRate = dblRate
        My.Settings.lastTick = lastTick

        My.Settings.powerPercentMode = blnPercentMode

        frmMainInstance.Focus()
    End Sub

    ' -------------------------------
    ' User Event Triggered Processing
    ' -------------------------------
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        Dim level As Double
        dblCurrent = numCurrent.Value
        dblMax = numMax.Value
        level = numRegen.Value

        ' Already full: stopping the timer and clearing the flag keeps the next load from
        ' replaying ticks.
        If dblCurrent >= dblMax Then
            Timer.Enabled = False
            blnCheckTickOnLoad = False
            dblCurrent = dblMax
            numCurrent.Value = dblMax
            txtTime.Text = "Full Charge"
            progressBar.Value = 100
            frmMainInstance.checkForPowerRegen(False, Nothing)
            Exit Sub
        End If

        blnUpdateProgressBar = True
        ' Example: max 1000 gives a base of 2.5, so level 4 gives Round(1 + 10) = 11. With max 100
        ' the base is 0.25, so the 0.5 floor applies and level 4 gives Round(3) = 3.
        Dim dblBaseRegen As Double = dblMax * 0.0025

        If dblBaseRegen > 0.5 Then
            dblRate = Round(1 + (level * dblBaseRegen), MidpointRounding.AwayFromZero)
        Else
            dblRate = Round(1 + (level * 0.5), MidpointRounding.AwayFromZero)
        End If

        Dim dblTotalRequired As Double = dblMax - dblCurrent

        GetNextTick()

        ' nextTick is itself the first tick, so one fewer interval is added. Example: 100 short at
        ' rate 11 gives Ceiling(9.09) - 1 = 9, so finalTick is 90 minutes after nextTick.
        Dim intTicksRequired As Integer = Ceiling(dblTotalRequired / dblRate) - 1
        finalTick = nextTick.AddMinutes(intTicksRequired * 10)
        ' This is the mark just before nextTick, which LoadTime later measures from to count
        ' missed ticks.
        lastTick = nextTick.AddMinutes(-10)
        frmMainInstance.checkForPowerRegen(True, finalTick)

        Timer.Enabled = True
        UpdateTime()
    End Sub

    Private Sub UpdateTime()
        Dim minutesToTick As Double = nextTick.Subtract(Now()).TotalMinutes

        ' Each ten-minute mark that has passed adds one rate, so a late timer misses none.
        Do While minutesToTick <= 0
            lastTick = nextTick
            nextTick = nextTick.AddMinutes(10)

            dblCurrent += dblRate

            If dblCurrent > dblMax Then
                dblCurrent = dblMax
            End If

            numCurrent.Value = dblCurrent
            minutesToTick = nextTick.Subtract(Now()).TotalMinutes
        Loop

        Dim dblPercentComplete As Double = dblCurrent / dblMax

        ' Floor keeps the bar below 100 until current reaches max, e.g. 455 of 1000 shows 45.
        progressBar.Value = Floor(dblPercentComplete * 100)

        ToolTips.SetToolTip(progressBar, "Regen Rate: " & dblRate.ToString)

        Dim minutesRem As TimeSpan = finalTick.Subtract(Now())
        Dim remaining As Double = minutesRem.TotalMinutes
        Dim hours As Double

        ' Completion follows the clock against finalTick rather than dblCurrent reaching dblMax.
        If remaining <= 0 Then
            Timer.Enabled = False
            blnCheckTickOnLoad = False
            txtTime.Text = "Fully Charged"
            progressBar.Value = 100
            numCurrent.Value = dblMax
            ToolTips.SetToolTip(progressBar, "100% Complete")
        Else
            blnCheckTickOnLoad = True
            If remaining > 60 Then
                ' Example: 135.4 minutes gives 135 \ 60 = 2 hours and 15.4 left, shown as "2
                ' Hour(s), 15.4 Minute(s)".
                hours = CLng(Floor(remaining)) \ 60
                remaining = remaining - (hours * 60)
                txtTime.Text = hours.ToString("0") & " Hour(s), " & remaining.ToString("0.0") & " Minute(s)"
            Else
                txtTime.Text = remaining.ToString("0.#") & " Minute(s)"
            End If
        End If
    End Sub

    Private Sub LoadTime()
        dblCurrent = numCurrent.Value
        dblMax = numMax.Value

        progressBar.Value = 0

        Dim remaining As Double
        Dim timePassed As Integer
        Dim currentTime As DateTime
        Dim minutesRem As TimeSpan = finalTick.Subtract(Now())
        remaining = minutesRem.TotalMinutes

        If remaining <= 0 Then
            txtTime.Text = "Fully Charged"
            dblCurrent = dblMax
            numCurrent.Value = dblCurrent
            progressBar.Value = 100
        Else
            GetNextTick()
            ' This is the latest ten-minute mark at or before now. Example: a saved lastTick of
            ' 14:20 and a load at 15:07 give nextTick 15:10 and currentTime 15:00, so 4 ticks are
            ' credited.
            currentTime = nextTick.AddMinutes(-10)
            timePassed = Floor(currentTime.Subtract(lastTick).TotalMinutes / 10)
            ' With less than one whole interval nothing is credited, and lastTick is left alone so
            ' the partial interval still counts next time.
            If timePassed < 1 Then
                timePassed = 0
            Else
                lastTick = currentTime
            End If
            dblCurrent = dblCurrent + (timePassed * dblRate)
            If dblCurrent > dblMax Then
                dblCurrent = dblMax
            End If
            numCurrent.Value = dblCurrent
            frmMainInstance.checkForPowerRegen(True, finalTick)

            Timer.Enabled = True
            UpdateTime()
        End If
    End Sub
    ' ------------------
    ' Assisting Routines
    ' ------------------
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        UpdateTime()
    End Sub

    Private Sub GetNextTick()
        ' Example: at 14:37, 37 Mod 10 = 7 gives 3, so nextTick is 14:40. At 14:30 the result is
        ' 10, so the Else branch also lands on 14:40 rather than on now.
        Dim nextTickMin As Integer = 10 - (Now.Minute Mod 10)
        If nextTickMin < 10 Then
            nextTick = Now.AddMinutes(nextTickMin)
        Else
            nextTickMin = 0
            nextTick = Now.AddMinutes(10)
        End If
        ' Only whole seconds are trimmed; the sub-second part of Now stays.
        nextTick = nextTick.AddSeconds(-nextTick.Second)
    End Sub
    ' ------------------
    ' User Interface
    ' ------------------
    Private Sub HighlightNum(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMax.Enter, numCurrent.Enter, numRegen.Enter
        Dim box As NumericUpDown = CType(sender, NumericUpDown)
        ' Selecting the leading characters lets typing replace the shown value.
        box.Select(0, 6)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
