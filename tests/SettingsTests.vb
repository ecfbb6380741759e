Imports System.Configuration
Imports System.IO
Imports System.Xml

''' <summary>
''' Tests where the settings provider puts each value in settings.xml, and the main window's Save
''' Now, Backup and Restore menus. A nested subclass overrides GetAppSettingsPath, so the provider
''' reads and writes in a throwaway folder. The second test works on the real settings.xml beside
''' the program, with KeepSettingsFile putting it back when disposed. File dialogs and error boxes
''' are answered by the timer-driven helpers while each menu click blocks.
''' </summary>
Public Class SettingsTests

    ''' <summary>The program's provider with its folder moved to a temporary one.</summary>
    Private Class ProviderIn
        Inherits PortableSettingsProvider
        ''' <summary>
        ''' Must be set before any read or write, as the override returns it unchanged.
        ''' </summary>
        Public Folder As String
        Public Overrides Function GetAppSettingsPath() As String
            Return Folder
        End Function
    End Class

    <Fact>
    Public Sub ProviderKeepsRoamingUnderTheRootAndTheRestUnderTheMachine()
        ResetSettings()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim props As New SettingsPropertyCollection()
        ' The marker, a number and a string: one property at the document root and two under the
        ' machine.
        For Each name In {"isEHCalcv3SettingFile", "henjutsuLevel", "browserPath"}
            props.Add(EH_Calculator.My.Settings.Properties(name))
        Next
        ' No file: the defaults.
        Dim read = New ProviderIn With {.Folder = folder}.GetPropertyValues(Nothing, props)
        Assert.Equal({True, 0D, ""}, {read("isEHCalcv3SettingFile").PropertyValue, read("henjutsuLevel").PropertyValue, read("browserPath").PropertyValue})

        ' The same writer is used for both writes to show the second updates the first rather than
        ' adding an element.
        Dim writer As New ProviderIn With {.Folder = folder}
        Dim values As New SettingsPropertyValueCollection()
        For Each prop As SettingsProperty In props
            values.Add(New SettingsPropertyValue(prop))
        Next
        values("isEHCalcv3SettingFile").PropertyValue = True
        values("henjutsuLevel").PropertyValue = 77D
        values("browserPath").PropertyValue = "/x/browser"
        writer.SetPropertyValues(Nothing, values)
        ' Written twice, a value is updated in place.
        values("henjutsuLevel").PropertyValue = 78D
        writer.SetPropertyValues(Nothing, values)
        Dim doc As New XmlDocument()
        doc.Load(Path.Combine(folder, "settings.xml"))
        ' Machine-scoped values sit under an element named after this computer, below the EHCalc
        ' root.
        Dim machine As String = "EHCalc/" & EH_Calculator.My.Computer.Name & "/"
        Assert.Equal("True", doc.SelectSingleNode("EHCalc/isEHCalcv3SettingFile").InnerText)
        ' A count of one proves the second write replaced the node instead of appending another.
        Assert.Equal(1, doc.SelectNodes(machine & "henjutsuLevel").Count)
        Assert.Equal("78", doc.SelectSingleNode(machine & "henjutsuLevel").InnerText)
        Assert.Null(doc.SelectSingleNode("EHCalc/henjutsuLevel"))

        ' A new provider reads the file afresh, so the values come from disk and not from the
        ' writer.
        read = New ProviderIn With {.Folder = folder}.GetPropertyValues(Nothing, props)
        Assert.Equal({True, 78D, "/x/browser"}, {read("isEHCalcv3SettingFile").PropertyValue, read("henjutsuLevel").PropertyValue, read("browserPath").PropertyValue})
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub SaveNowBackupAndRestoreChecks()
        Using kept As New KeepSettingsFile()
            ResetSettings()
            Dim m As New frmMain()
            m.Show()
            EH_Calculator.My.Settings.henjutsuLevel = 31
            ' Deleting the file first shows that Save Now creates it.
            File.Delete(kept.Path)
            m.menuSaveNow.PerformClick()
            Assert.Contains("<henjutsuLevel>31</henjutsuLevel>", File.ReadAllText(kept.Path))

            ' Backup saves first, copies settings.xml to the chosen file and stamps lastBackup.
            Dim backup As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ehcal")
            EH_Calculator.My.Settings.henjutsuLevel = 32
            m.saveFD.FileName = backup
            ' The file name is preset on saveFD, so pressing Save in the dialog accepts the backup
            ' path.
            Using dlg As New WhenOpen(Of Form)(Sub(d) PressButton(d, "Save"), "DialogForm")
                m.menuBackupSettings.PerformClick()
            End Using
            Assert.Contains("<henjutsuLevel>32</henjutsuLevel>", File.ReadAllText(backup))
            ' The one-minute window allows for the time the backup took.
            Assert.InRange((Date.Now - EH_Calculator.My.Settings.lastBackup).TotalMinutes, 0, 1)

            ' Restore refuses a file that isn't XML, one without the marker, or with "true" in
            ' lower case, and leaves settings.xml as it was.
            Dim before As String = File.ReadAllText(kept.Path)
            For Each content In {"not a settings file", "<EHCalc><vm /></EHCalc>", "<EHCalc><isEHCalcv3SettingFile>true</isEHCalcv3SettingFile></EHCalc>"}
                File.WriteAllText(backup, content)
                m.openFD.FileName = backup
                ' One helper presses Open in the file dialog while the other records and closes
                ' the error box that follows.
                Using dlg As New WhenOpen(Of Form)(Sub(d) PressButton(d, "Open"), "DialogForm"), boxes As New MessageBoxAnswerer()
                    m.menuRecoverSettings.PerformClick()
                    Assert.Equal({"The file you specified does not appear to be a valid EH Calculator v3 settings file."}, boxes.Seen)
                End Using
                ' The file's text is compared with the copy read before the loop, so each refused
                ' restore must leave it byte for byte.
                Assert.Equal(before, File.ReadAllText(kept.Path))
            Next
            File.Delete(backup)
            m.Close()
        End Using
    End Sub

End Class
