''' <summary>
''' Serves as both a loading splash screen and an About screen, chosen by the Splash property.
''' Splash and RandomQuote must be set before the form loads, because the Load handler reads them
''' once to pick a quote and decide which labels and links are shown. In splash mode, a timer tick
''' or an allowed click or key press sets the shared mMain.mblnSplashDone flag instead of closing
''' the form. In About mode the same input closes the form. AllowLeave gates every user-driven exit,
''' and the links open the URL held in their Tag.
''' </summary>
Public Class frmSplash

    ''' <summary>
    ''' Read in Load and in Quit, so changing it after Load changes how Quit exits but not which
    ''' controls are visible.
    ''' </summary>
    Private mblnSplash As Boolean 'Holds True for Loading, False for About Screen
    ''' <summary>
    ''' Defaults to True, so any click or key press dismisses the form unless a caller turns it off.
    ''' </summary>
    Private mblnAllowLeave As Boolean = True
    ''' <summary>
    ''' When False, Load skips GenerateQuote and lblQuote keeps whatever text it already has, such
    ''' as text set through the Quote property.
    ''' </summary>
    Private mblnRandomQuote As Boolean = True
    ''' <summary>
    ''' Thirty slots, indices 0 to 29, refilled on every GenerateQuote call.
    ''' </summary>
    Private mstrQuote(29) As String

    Private Sub GenerateQuote()
        Dim i As Integer
        ' Rnd returns a value in [0, 1), so this yields 100 up to 3499 after CInt rounds to the
        ' nearest integer.
        Dim d As Integer = CInt(3399 * Rnd() + 100)

        mstrQuote(0) = "MM Was Here!"
        mstrQuote(1) = "Make it Idot Proof and Someone will make a Better Idiot."
        mstrQuote(2) = "It doesn't matter if you win or lose, it's where you place the blame."
        mstrQuote(3) = "I would be delighted to offer any advice I can on understanding women...When I have some, I'll let you know."
        mstrQuote(4) = "I'm just here for the beer man."
        mstrQuote(5) = "2200 A test on Mercury results in failure when the planet unexpectedly splits in two. What was being researched has remained a closely guarded sex."
        mstrQuote(6) = "EH calc, reminding you of all the money you'll have to waste to get the good perks." & vbNewLine & "-calcfan-"
        ' With a comma group separator, a value such as 1234 is shown as "1,234".
        mstrQuote(7) = d.ToString("#,#") & " zombies were harmed in the making of this program."
        mstrQuote(8) = "Death before Dishonor, but neither before my Anime!"
        mstrQuote(9) = "Its not called retreating, its called advancing in the opposite direction!"
        mstrQuote(10) = "There is no such thing as Overkill, only 'Open Fire' and 'I need to reload'."
        mstrQuote(11) = "TANK!"
        mstrQuote(12) = "Bombs are away, good day sir!"
        mstrQuote(13) = "How are you Gentlemen? All your Base are Belong to Us!"
        mstrQuote(14) = "If you're leaving scorch marks...you need a bigger gun."
        mstrQuote(15) = "Divine Buster, Extension!"
        mstrQuote(16) = "I wonder if the Cat got out yet?"
        mstrQuote(17) = "...and the fully armed nuclear warheads, are, of course, merely a courtesy detail."
        mstrQuote(18) = "Don't Blink"
        mstrQuote(19) = "Anthony's Law of Force: Don't force it; get a larger hammer."
        mstrQuote(20) = "WARNING: CPU is missing! Switching to Pre-Historic processing."
        mstrQuote(21) = "Ja, Ken, Pan!"
        mstrQuote(22) = "I blame the nanites."
        mstrQuote(23) = "Please excuse me, I have to circuit an AC line through my head to get this database working."
        mstrQuote(24) = "Moving training from your brain to the Bazaar!"
        mstrQuote(25) = "Linux is user friendly..." & vbNewLine & "...it’s just very selective about who its friends are."
        mstrQuote(26) = "A true sign of intelligence is not knowledge but imagination." & vbNewLine & "- Albert Einstein -"
        mstrQuote(27) = "Time flies like an arrow. Fruit flies like a banana." & vbNewLine & "- Grayfield -"
        mstrQuote(28) = "Ceasefire? Why? Ammo's purpose in life is to be used. You're not allowing it to fulfill its destiny. Shame on you!" & vbNewLine & "- Vantor (SotS forum) -"
        mstrQuote(29) = "The road of life twists and turns and no two directions are ever the same. Yet our lessons come from the journey, not the destination." & vbNewLine & "- Don Williams, Jr. -"

        ' CInt rounds rather than truncates, so a roll such as 29.7 becomes 30, one past the last
        ' index; the next line pulls that case back to 29.
        i = CInt(30 * Rnd())
        If i > 29 Or i < 0 Then i = 29
        lblQuote.Text = mstrQuote(i)
    End Sub

    Public Property AllowLeave() As Boolean
        Get
            Return mblnAllowLeave
        End Get
        Set(ByVal value As Boolean)
            mblnAllowLeave = value
        End Set
    End Property

    Public Property Splash() As Boolean
        Get
            Return mblnSplash
        End Get
        Set(ByVal value As Boolean)
            mblnSplash = value
        End Set
    End Property

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = String.Format("Version {0}", My.Application.Info.Version)
        ToolTips.SetToolTip(lblVersion, RELEASENAME & " Release")
        lblProductName.Text = My.Application.Info.Title

        'Add Custom Icon
        Me.Icon = My.Resources.icon_EHCalc_small

        'Generate Random Quote
        If mblnRandomQuote = True Then GenerateQuote()

        'Handle Form Control Visibility
        If mblnSplash = True Then
            ' Splash mode shows the loading label and hides the three links; About mode below does
            ' the reverse.
            lblCopyright.Visible = True
            lblQuote.Visible = True
            lblLoading.Visible = True
            lblProductName.Visible = True
            lnkSupport.Visible = False
            lnkEH.Visible = False
            lnkKarma.Visible = False
        Else
            lblProductName.Visible = True
            lblCopyright.Visible = True
            lblQuote.Visible = True
            lblLoading.Visible = False
            lnkSupport.Visible = True
            lnkEH.Visible = True
            lnkKarma.Visible = True
        End If

    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' Only raises the flag and does not stop the timer; the timer is stopped only in Quit.
        mMain.mblnSplashDone = True
    End Sub

    Private Sub KeyPressed(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If mblnAllowLeave = True Then
            Quit()
        End If
    End Sub

    Private Sub frmSplash_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick
        If mblnAllowLeave = True Then
            Quit()
        End If
    End Sub

    ''' <summary>
    ''' The link labels are not in this list, so clicking them opens their URL instead of dismissing
    ''' the form.
    ''' </summary>
    Private Sub ControlClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles picGirl.Click, lblVersion.Click, lblProductName.Click, lblQuote.Click, lblCopyright.Click
        If mblnAllowLeave = True Then
            Quit()
        End If
    End Sub

    Private Sub Quit()
        ' In splash mode the form never closes itself here; it stops the timer so the flag is not
        ' raised again and sets the same flag the timer would.
        If mblnSplash = True Then
            Timer.Stop()
            mMain.mblnSplashDone = True
        Else
            Me.Close()
        End If
    End Sub

    Public Property LoadingMessage() As String
        Get
            Return lblLoading.Text
        End Get
        Set(ByVal value As String)
            ' Writes straight to the label, so it can update the text while the splash is showing.
            lblLoading.Text = value
        End Set
    End Property

    Public Property RandomQuote() As Boolean
        Get
            Return mblnRandomQuote
        End Get
        Set(ByVal value As Boolean)
            mblnRandomQuote = value
        End Set
    End Property

    Public Property Quote() As String
        Get
            Return lblQuote.Text
        End Get
        Set(ByVal value As String)
            ' If set before Load while RandomQuote is True, GenerateQuote overwrites this text.
            lblQuote.Text = value
        End Set
    End Property

    Private Sub clickLink(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKarma.LinkClicked, lnkEH.LinkClicked, lnkSupport.LinkClicked
        Dim sndSender As Control = DirectCast(sender, Control)
        ' The URL comes from the clicked link's Tag, so each link label must carry its address
        ' there.
        Dim strURL As String = CStr(sndSender.Tag)
        ' With a custom browser, the URL is passed as the command-line argument to the configured
        ' executable; otherwise Process.Start opens it through the shell's default handler.
        If My.Settings.customBrowser = True Then
            Dim sInfo As New ProcessStartInfo
            sInfo.FileName = My.Settings.browserPath
            sInfo.Arguments = strURL
            Process.Start(sInfo)
        Else
            Process.Start(strURL)
        End If
    End Sub

End Class
