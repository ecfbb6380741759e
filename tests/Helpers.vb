Imports System.ComponentModel
Imports System.Configuration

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
