Imports System.ComponentModel
Imports System.Configuration

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Puts every setting back to its default and gives the tool windows a main window to return
''' focus to, as mMain.Main does.
''' </summary>
Public Module Helpers

    Public ReadOnly BrowserStandIn As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/browser"))

    Public Sub ResetSettings()
        Dim s = EH_Calculator.My.MySettings.Default
        For Each p As SettingsProperty In s.Properties
            s(p.Name) = TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(CStr(p.DefaultValue))
        Next
        mMain.mblnSaveLock = False
        If mMain.frmMainInstance Is Nothing OrElse mMain.frmMainInstance.IsDisposed Then mMain.frmMainInstance = New frmMain()
    End Sub

    ''' <summary>
    ''' Points the program's custom browser at stubs/browser, logging to a new file; returns it.
    ''' </summary>
    Public Function UseBrowserStandIn() As String
        Dim log As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        EH_Calculator.My.Settings.customBrowser = True
        EH_Calculator.My.Settings.browserPath = BrowserStandIn
        Return log
    End Function

    ''' <summary>The addresses the browser stand-in was handed, once it has written them.</summary>
    Public Function BrowserLog(log As String) As String
        For i = 1 To 50
            If IO.File.ReadAllText(log).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(log).Trim()
    End Function

    ''' <summary>A private field of a form, such as the main window's battle dates.</summary>
    Public Function PrivateField(f As Form, name As String) As Reflection.FieldInfo
        Return f.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    End Function

    ''' <summary>Clicks the button with the given text anywhere on a window (a file dialog's Save).</summary>
    Public Function PressButton(f As Control, text As String) As Boolean
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then CType(c, Button).PerformClick() : Return True
            If PressButton(c, text) Then Return True
        Next
        Return False
    End Function

End Module

''' <summary>
''' Answers the message boxes that the code under test opens: each box's text goes to Seen and
''' the box closes with the next of the given answers (OK once they run out).
''' </summary>
Public Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private WithEvents poll As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers As DialogResult())
        Me.answers = New Queue(Of DialogResult)(answers)
        poll.Start()
    End Sub

    Private Sub poll_Tick(sender As Object, e As EventArgs) Handles poll.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" Then
                Seen.Add(CStr(PrivateField(f, "msgbox_text").GetValue(f)))
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        poll.Stop()
    End Sub

End Class

''' <summary>
''' Drives a modal window that the code under test opens: once a form of type T is open, runs
''' the given action on it (which should close it).
''' </summary>
Public Class WhenOpen(Of T As Form)
    Implements IDisposable

    Private ReadOnly act As Action(Of T)
    Private ReadOnly typeName As String
    Private WithEvents poll As New Timer With {.Interval = 50}

    ''' <param name="typeName">For a window whose class can't be named here (a file dialog).</param>
    Public Sub New(act As Action(Of T), Optional typeName As String = Nothing)
        Me.act = act
        Me.typeName = typeName
        poll.Start()
    End Sub

    Private Sub poll_Tick(sender As Object, e As EventArgs) Handles poll.Tick
        Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) typeName Is Nothing OrElse x.GetType().Name = typeName)
        If f IsNot Nothing AndAlso f.Visible Then
            poll.Stop()
            act(f)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        poll.Stop()
    End Sub

End Class

''' <summary>
''' Puts settings.xml beside the running program back as it was (or removes it) when disposed.
''' </summary>
Public Class KeepSettingsFile
    Implements IDisposable

    Public ReadOnly Path As String = IO.Path.Combine(Application.StartupPath, "settings.xml")
    Private ReadOnly before As Byte() = If(IO.File.Exists(Path), IO.File.ReadAllBytes(Path), Nothing)

    Public Sub Dispose() Implements IDisposable.Dispose
        If before Is Nothing Then IO.File.Delete(Path) Else IO.File.WriteAllBytes(Path, before)
    End Sub

End Class
