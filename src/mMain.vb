Option Strict On
Option Explicit On 

Imports System.Threading

''' <summary>
''' Entry point, shared calculation constants and the global flags that live for the whole run.
''' </summary>
Module mMain

#Region "Enums and Constants"

    Public Const RELEASENAME As String = "Belkin"

    '======================================================================
    'Constants used for calculations and stuff (Apparently unedited).
    '======================================================================

    'Experience totals for the different levels in the expanders.
    'Expanders gives a bonus to your next amount of experience.
    Public Const EXPMOD_REDAURA As Double = 0.07
    Public Const EXPMOD_ORANGEAURA As Double = 0.07
    Public Const EXPMOD_YELLOWAURA As Double = 0.07
    Public Const EXPMOD_GREENAURA As Double = 0.07
    Public Const EXPMOD_BLUEAURA As Double = 0.07
    Public Const EXPMOD_INDIGOAURA As Double = 0.07
    Public Const EXPMOD_VIOLETAURA As Double = 0.07
    ''' <summary>
    ''' Black and white are 0.5 here but 0.25 in the PMOD set; the seven colour auras are 0.07 in
    ''' both.
    ''' </summary>
    Public Const EXPMOD_BLACKAURA As Double = 0.5
    Public Const EXPMOD_WHITEAURA As Double = 0.5
    Public Const EXPMOD_RAINBOWAURA As Double = 0.77
    Public Const EXPMOD_BRONZEAURA As Double = 0.25
    Public Const EXPMOD_SILVERAURA As Double = 0.5
    Public Const EXPMOD_GOLDAURA As Double = 1
    Public Const EXPMOD_TRIAURA As Double = 1.5
    Public Const EXPMOD_QUINTAURA As Double = 2
    Public Const EXPMOD_SEPTUAAURA As Double = 2.5
    Public Const EXPMOD_CATGIRLAURA As Double = 3
    Public Const EXPMOD_POWERTANK As Double = 0.05
    Public Const EXPMOD_EXPSKILL As Double = 0.03
    Public Const EXPMOD_ADEPTLEARNER As Double = 0.01
    Public Const EXPMOD_ORGANIZEDMIND As Double = 0.1
    Public Const EXPMOD_DISCIPLINEDLEARNER As Double = 0.2
    Public Const EXPMOD_THINKINGCAP As Double = 0.35
    Public Const EXPMOD_MENTATS As Double = 0.5
    Public Const EXPMOD_LEARNINGCHIP As Double = 0.75
    Public Const EXPMOD_CYBERNETICBRAIN As Double = 1
    Public Const EXPMOD_COOKIE As Double = 0.2
    Public Const EXPMOD_TWIN As Double = 1
    Public Const EXPMOD_DULL As Double = 0.5
    Public Const EXPMOD_GOLDENAT As Double = 0.25
    Public Const EXPMOD_YELLOWCRYSTAL As Double = 1
    Public Const EXPMOD_BLUECRYSTAL As Double = 0.75
    Public Const EXPMOD_PURPLECRYSTAL As Double = 0.5
    Public Const EXPMOD_SNOWFLAKEHAND As Double = 1
    Public Const EXPMOD_SNOWFLAKEPRIDE As Double = 0.75
    Public Const EXPMOD_SNOWFLAKEESTEEM As Double = 0.5

    'This is the percentage modifier for completing ILVLs in the tank tower.
    Public Const CMOD_PENNYPINCHER As Double = 0.01
    Public Const CMOD_FRUGALITY As Double = 0.02
    Public Const CMOD_MASTERMISER As Double = 0.04
    Public Const CMOD_STOCKOPTIONS As Double = 0.06
    Public Const CMOD_SHORTSELLER As Double = 0.08
    Public Const CMOD_GOLDENHANDSHAKE As Double = 0.1

    'Percent modifier for the different types of RGB owned.
    Public Const PMOD_REDAURA As Double = 0.07
    Public Const PMOD_ORANGEAURA As Double = 0.07
    Public Const PMOD_YELLOWAURA As Double = 0.07
    Public Const PMOD_GREENAURA As Double = 0.07
    Public Const PMOD_BLUEAURA As Double = 0.07
    Public Const PMOD_INDIGOAURA As Double = 0.07
    Public Const PMOD_VIOLETAURA As Double = 0.07
    Public Const PMOD_BLACKAURA As Double = 0.25
    Public Const PMOD_WHITEAURA As Double = 0.25
    Public Const PMOD_RAINBOWAURA As Double = 0.77
    Public Const PMOD_BRONZEAURA As Double = 0.25
    Public Const PMOD_SILVERAURA As Double = 0.5
    Public Const PMOD_GOLDAURA As Double = 1
    Public Const PMOD_TRIAURA As Double = 1.5
    Public Const PMOD_QUINTAURA As Double = 2
    Public Const PMOD_SEPTUAAURA As Double = 2.5
    Public Const PMOD_CATGIRLAURA As Double = 3
    Public Const PMOD_COOKIE As Double = 0.2
    Public Const PMOD_TWIN As Double = 1
    Public Const PMOD_DULL As Double = 0.5
    Public Const PMOD_YELLOWCRYSTAL As Double = 1
    Public Const PMOD_BLUECRYSTAL As Double = 0.75
    Public Const PMOD_PURPLECRYSTAL As Double = 0.5
    ''' <summary>
    ''' These three give no percentage bonus, while their EXPMOD entries are 1, 0.75 and 0.5.
    ''' </summary>
    Public Const PMOD_SNOWFLAKEHAND As Double = 0
    Public Const PMOD_SNOWFLAKEPRIDE As Double = 0
    Public Const PMOD_SNOWFLAKEESTEEM As Double = 0


    'Dawn types.
    Public Const DAWN_NONE As Double = 5
    Public Const DAWN_BRONZE As Double = 200
    Public Const DAWN_SILVER As Double = 500
    Public Const DAWN_GOLD As Double = 1000
    Public Const DAWN_TRI As Double = 2000
    Public Const DAWN_QUINT As Double = 5000
    Public Const DAWN_SEPTUA As Double = 8000
    Public Const DAWN_CATGIRL As Double = 10000
    Public Const DAWN_DULL As Double = 100
    Public Const DAWN_TWIN As Double = 200
    Public Const DAWN_COOKIE As Double = 0
    Public Const DAWN_YELLOWCRYSTAL As Double = 500
    Public Const DAWN_BLUECRYSTAL As Double = 250
    Public Const DAWN_PURPLECRYSTAL As Double = 100
    Public Const DAWN_SNOWFLAKEHAND As Double = 500
    Public Const DAWN_SNOWFLAKEPRIDE As Double = 250
    Public Const DAWN_SNOWFLAKEESTEEM As Double = 100

    'Modes for percentage modifiers.
    Public Const MODE_PENNYPINCHER As Integer = 1
    ''' <summary>
    ''' The three mode groups all number from 1 to 6, so a mode value only has meaning together with
    ''' its group.
    ''' </summary>
    Public Const MODE_FRUGALITY As Integer = 2
    Public Const MODE_MASTERMISER As Integer = 3
    Public Const MODE_STOCKOPTIONS As Integer = 4
    Public Const MODE_SHORTSELLER As Integer = 5
    Public Const MODE_GOLDENHANDSHAKE As Integer = 6

    'Modes for stat points spent
    Public Const MODE_ORGANIZEDMIND As Integer = 1
    Public Const MODE_DISCIPLINEDLEARNER As Integer = 2
    Public Const MODE_THINKINGCAP As Integer = 3
    Public Const MODE_MENTATS As Integer = 4
    Public Const MODE_LEARNINGCHIP As Integer = 5
    Public Const MODE_CYBERNETICBRAIN As Integer = 6

    'Holebuster
    Public Const MODE_DEMON As Integer = 1
    Public Const MODE_GRACE As Integer = 2
    Public Const MODE_DUST As Integer = 3
    Public Const MODE_KNOWLEDGE As Integer = 4
    Public Const MODE_COMPASSES As Integer = 5
    Public Const MODE_PARADISELOST As Integer = 6

    'Browser constants
    Public Const BROWSERLAUNCH As Integer = 0
    Public Const NOTIFYLAUNCH As Integer = 1

    'Misc Posting Experience
    Public Const MISCPOST_BASE As Double = 5
    Public Const MISCPOST_DAY As Double = 0.125
    Public Const MISCPOST_TRAINING As Double = 25
    Public Const MISCPOST_BRONZE As Double = 25
    Public Const MISCPOST_SILVER As Double = 50
    Public Const MISCPOST_GOLD As Double = 100
    Public Const MISCPOST_TRI As Double = 200
    Public Const MISCPOST_QUINT As Double = 300
    Public Const MISCPOST_SEPTUA As Double = 400
    Public Const MISCPOST_CATGIRL As Double = 500

#End Region

#Region "Variables"

    'Total ILevels in tank tower; used for several loops and whatnot
    Public EXP_TOPLIST As Double() = New Double() {0, 0.5, 0.4, 0.35, 0.3, 0.25, 0.2, 0.19, 0.18, 0.17, 0.16, 0.15, 0.14, 0.13, 0.12, 0.11, 0.1, 0.09, 0.08, 0.07, 0.06, 0.05, 0.04, 0.03, 0.02, 0.01}

    ''' <summary>
    ''' Checked after the main form closes so a reset is not overwritten by the values still in
    ''' memory.
    ''' </summary>
    Public mblnResetSettings As Boolean = False 'Whether the user clicked the reset settings button or not.
    Public mblnSplashDone As Boolean            'True if the splash screen time is done.
    Public mblnSaveSettings As Boolean          'Save settings after closing or not.
    Public mblnSaveLock As Boolean              'Save the lock status of windows on close or not.

    'Main form; used to track whether something closed, etc.
    Public frmMainInstance As frmMain

    'App mutex
    Private objMutex As Mutex

#End Region

#Region "Input routines"

    '======================================================================
    'Api call to get the simulated input system status.
    '======================================================================
    Public Declare Function GetInputState Lib "user32" () As Integer

#End Region

#Region "Loading..."

    '======================================================================
    'Standard Main function.
    '======================================================================
    Public Sub Main()
        ' The wait loop below runs until this becomes True, so it has to start False on every
        ' launch.
        mblnSplashDone = False
        ' Visual styles must be enabled before any form or message box is created.
        Application.EnableVisualStyles()

        'Make sure only one instance is running
        objMutex = New Mutex(False, "EHCalcV3")
        ' WaitOne(0) returns at once; False means another process holds the named mutex. The mutex
        ' is kept in a module field so it stays referenced for the whole run, and changing its
        ' name would let two copies run side by side.
        If objMutex.WaitOne(0, False) = False Then
            ' This copy never owned the mutex, so it only closes its handle and exits without
            ' creating forms or saving settings.
            objMutex.Close()
            objMutex = Nothing
            MsgBox("Another instance of the application is running.", MsgBoxStyle.Information)
            Return
        End If

        ' Seeds the VB Rnd generator from the system timer.
        Randomize()

        'Show the splash screen if enabled
        If My.Settings.showSplash = True Then
            Dim oFrm As New frmSplash
            With oFrm
                .Splash = True
                .Timer.Enabled = True
                .Show()
            End With

            ' Loading settings and building the main form overlap the splash time instead of
            ' following it.
            StartUpTasks()  'It should already show render while splash time plays

            ' Nothing in this loop sets mblnSplashDone. It must be set by code that DoEvents
            ' dispatches, such as a handler on the splash form, or by another thread; otherwise
            ' the loop never ends.
            While mblnSplashDone = False            'This is the way we wait xD.
                If GetInputState() <> 0 Then        'Delay(1).
                    Application.DoEvents()          'Pending input is dispatched too.
                Else                                '
                    Application.DoEvents()          '
                End If                              '
            End While                               '

            ' The splash closes before Application.Run starts, so it never overlaps the main
            ' message loop.
            oFrm.Close()
            oFrm = Nothing

        Else
            StartUpTasks()
        End If

        ' Both branches above ran StartUpTasks, so frmMainInstance is set here. This call blocks
        ' until that form closes.
        Application.Run(frmMainInstance)

        If mblnSaveSettings And Not mblnResetSettings Then    'Don't save setting if we're resetting it.
            SaveSettings()
        End If
    End Sub

    ''' <summary>
    ''' Copies stored values into the module flags; SaveSettings writes the flags back on exit.
    ''' </summary>
    Public Sub LoadSettings()
        'Miscellaneous settings.
        mblnSaveSettings = My.Settings.saveSettings
        mblnSaveLock = My.Settings.saveLock
    End Sub

    Public Sub SaveSettings()
        My.Settings.saveSettings = mblnSaveSettings
        My.Settings.saveLock = mblnSaveLock

        ' Save writes every My.Settings value, not just the two assigned above.
        My.Settings.Save()  'The clickable save
    End Sub

    ''' <summary>
    ''' Opens a link with the browser from settings, or with the Windows default when no custom
    ''' browser is set.
    ''' </summary>
    Public Sub openWebBrowser(ByVal link As String)
        If My.Settings.customBrowser Then   'Use a custom browser to open the link
            Dim oStart As New ProcessStartInfo
            ' An empty or missing browserPath makes Process.Start throw back to the caller.
            oStart.FileName = My.Settings.browserPath
            oStart.Arguments = link
            Process.Start(oStart)
        Else                                'Use the default browser
            ' On .NET Framework, UseShellExecute defaults to True, so Windows hands the URL to the
            ' registered default handler.
            Process.Start(link)
        End If
    End Sub

    ''' <summary>
    ''' Settings are loaded first so the flags are set before frmMain is constructed.
    ''' </summary>
    Private Sub StartUpTasks()
        LoadSettings()

        frmMainInstance = New frmMain
    End Sub


#End Region

End Module
