' Declares the form's fixed numeric tables and control arrays, along with its constructor and
' disposal. Each table has six slots, indexed 0 to 5, except the innate arcana base MP and
' duration tables, which have five slots to match the five checkboxes.
Option Explicit On

Partial Public Class frmHVStat
    Inherits Form

    Private SPARKOFLIFEHP() As Double = {0, 0.1, 0.15, 0.2, 0.25, 0.3}

    ''' <summary>
    ''' The three HP item arrays line up by index. Slot 5 repeats slot 4's fraction but doubles the
    ''' turns from 10 to 20.
    ''' </summary>
    Private HPITEMS() As Double = {0.1, 0.15, 0.2, 0.25, 0.3, 0.3}
    Private HPITEMSINSTANT() As Double = {0.1, 0.4, 0.6, 0.8, 1, 1}
    Private HPITEMSTURNS() As Integer = {10, 10, 10, 10, 10, 20}

    Private MPITEMS() As Double = {0.8, 0.1, 0.13, 0.16, 0.2, 0.2}
    Private MPITEMSTURNS() As Integer = {5, 5, 5, 5, 5, 10}

    Private SPITEMS() As Double = {0.8, 0.1, 0.13, 0.16, 0.2, 0.2}
    Private SPITEMSTURNS() As Integer = {5, 5, 5, 5, 5, 10}

    ''' <summary>
    ''' In Visual Basic an upper bound of 5 gives six slots, 0 through 5, matching the six-entry
    ''' tables.
    ''' </summary>
    Private HPITEMLABELS(5) As Label
    Private MPITEMLABELS(5) As Label
    Private SPITEMLABELS(5) As Label

    Private INNATEARCANABASEMP() As Integer = {25, 50, 30, 30, 25}
    Private INNATEARCANADURATION() As Integer = {15, 15, 10, 10, 15}
    ''' <summary>
    ''' This table has six entries, while the base MP and duration tables have five.
    ''' </summary>
    Private INNATEARCANAUPKEEPBONUS() As Double = {0, 1, 0.85, 0.7, 0.55, 0.4}
    Private INNATEARCANACHECKBOXES(4) As CheckBox

    Private PROFICIENCYINPUT(5) As NumericUpDown
    Private PROFICIENCYOUTPUT(5) As Label
    Private dblProficiency(5) As Double

    Private blnControlsAssigned As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Designer components are disposed only when disposing is True, and the Finally block makes
    ''' sure the base Form's disposal still runs if that throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
