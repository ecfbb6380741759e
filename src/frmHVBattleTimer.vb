''' <summary>
''' A dialog that collects options for a one-hour battle timer and returns them to the caller
''' through its properties. The caller sets the launch mode, notify minutes and notify flag before
''' showing the form, and Load copies them into the controls. Start saves the chosen values, sets
''' NextBattle to one hour from now and sets EnableTimer. Abort clears EnableTimer, Cancel sets
''' Canceled, and every close returns focus to the main form.
''' </summary>
Public Class frmHVBattleTimer

  Private intLaunchMode As Integer
  Private intNotifyMinutes As Integer

  Private blnStartTimer As Boolean
  Private blnCancel As Boolean
  Private blnNotify As Boolean

  Private dateHVBattle As DateTime

  Public Property launchMode() As Integer
    Get
      Return intLaunchMode
    End Get
    Set(ByVal value As Integer)
      intLaunchMode = value
    End Set
  End Property
  Public Property NotifyMinutes() As Integer
    Get
      Return intNotifyMinutes
    End Get
    Set(ByVal value As Integer)
      intNotifyMinutes = value
    End Set
  End Property
  Public ReadOnly Property EnableTimer() As Boolean
    Get
      Return blnStartTimer
    End Get
  End Property
  Public ReadOnly Property Canceled() As Boolean
    Get
      Return blnCancel
    End Get
  End Property
  Public Property NotifyEnabled() As Boolean
    Get
      Return blnNotify
    End Get
    Set(ByVal value As Boolean)
      blnNotify = value
    End Set
  End Property
  Public ReadOnly Property NextBattle() As DateTime
    Get
      Return dateHVBattle
    End Get
  End Property

  Private Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
    'just in case lauchMode is somehow a negative value, set to 0
    If intLaunchMode < 0 Then intLaunchMode = BROWSERLAUNCH
    'determine when to start the battle timer for (current time +1 hr)
    dateHVBattle = Now.AddHours(1)
    blnNotify = chkReminder.Checked
    ' The spinner's Decimal value is implicitly converted to Integer here.
    intNotifyMinutes = numMinutes.Value
    blnStartTimer = True
    Me.Close()
  End Sub

  Private Sub btnAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbort.Click
    ' Canceled is left False, so the caller can tell an abort from a cancel.
    blnStartTimer = False
    Me.Close()
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    blnCancel = True
    Me.Close()
  End Sub

  Private Sub frmHVBattleTimer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    mMain.frmMainInstance.Focus()
  End Sub

  Private Sub frmHVBattleTimer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    'setup based on previously established options
    If intLaunchMode > 0 Then
      ' Only a positive mode selects the notify option; zero or a negative value leaves the radio
      ' buttons as designed.
      rdoNotify.Checked = True
    End If
    numMinutes.Value = intNotifyMinutes
    chkReminder.Checked = blnNotify
    'setup defaults
    numMinutes.Enabled = blnNotify
    ' Cleared on each load so that Canceled reflects only the current showing of the dialog.
    blnCancel = False
  End Sub

  Private Sub chkReminder_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkReminder.CheckedChanged
    Dim checkbox As CheckBox = sender
    If checkbox.Checked = True Then
      numMinutes.Enabled = True
    Else
      numMinutes.Enabled = False
    End If
  End Sub

  Private Sub rdoLaunchMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoNotify.CheckedChanged, rdoBrowser.CheckedChanged
    Dim rdo As RadioButton = sender
    If rdo.Checked = True Then
      ' Both radio buttons share this handler. Only the button that is becoming checked acts, so
      ' the event raised when the other button unchecks does nothing.
      If sender Is rdoBrowser Then
        rdoNotify.Checked = False
        intLaunchMode = BROWSERLAUNCH
      Else
        rdoBrowser.Checked = False
        intLaunchMode = NOTIFYLAUNCH
      End If
    End If
  End Sub
End Class
