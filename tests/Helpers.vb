Imports System.ComponentModel
Imports System.Configuration
Imports System.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Puts every setting back to its default and gives the tool windows a main window to return
''' focus to, as mMain.Main does.
''' </summary>
Public Module Helpers

    Public Sub ResetSettings()
        Dim s = EH_Calculator.My.MySettings.Default
        For Each p As SettingsProperty In s.Properties
            s(p.Name) = TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(CStr(p.DefaultValue))
        Next
        mMain.mblnSaveLock = False
        If mMain.frmMainInstance Is Nothing Then mMain.frmMainInstance = New frmMain()
    End Sub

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
                Seen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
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
    Private WithEvents poll As New Timer With {.Interval = 50}

    Public Sub New(act As Action(Of T))
        Me.act = act
        poll.Start()
    End Sub

    Private Sub poll_Tick(sender As Object, e As EventArgs) Handles poll.Tick
        Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
        If f IsNot Nothing AndAlso f.Visible Then
            poll.Stop()
            act(f)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        poll.Stop()
    End Sub

End Class
