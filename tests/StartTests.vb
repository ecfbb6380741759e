Imports System.IO
Imports System.Threading

Public Class StartTests

    ''' <summary>Runs mMain.Main as the program starts; quit ends it once the main window shows.</summary>
    Private Shared Sub RunMain(quit As Action(Of frmMain))
        Using w As New WhenOpen(Of frmMain)(quit)
            mMain.Main()
        End Using
    End Sub

    ''' <summary>Every start of Main in one test: the mutex it takes stays with this thread.</summary>
    <Fact>
    Public Sub StartsOnceSavesOnExitAndWaitsForTheSplash()
        Using kept As New KeepSettingsFile()
            ResetSettings()
            ' Another holder of the "EHCalcV3" mutex: the start is refused before any window.
            Dim held As New ManualResetEvent(False), release As New ManualResetEvent(False)
            Dim holder As New Thread(Sub()
                                         Using m As New Mutex(True, "EHCalcV3")
                                             held.Set()
                                             release.WaitOne()
                                             m.ReleaseMutex()
                                         End Using
                                     End Sub)
            holder.Start()
            held.WaitOne()
            mMain.frmMainInstance = Nothing
            Using boxes As New MessageBoxAnswerer()
                mMain.Main()
                Assert.Equal({"Another instance of the application is running."}, boxes.Seen)
            End Using
            Assert.Null(mMain.frmMainInstance)
            release.Set()
            holder.Join()

            ' Splash off and Save Settings on: Exit (tray menu) ends the run and writes settings.xml.
            EH_Calculator.My.Settings.showSplash = False
            EH_Calculator.My.Settings.henjutsuLevel = 123
            RunMain(Sub(m) m.tsmExit.PerformClick())
            Assert.True(mMain.frmMainInstance.IsDisposed)
            Assert.Contains("<henjutsuLevel>123</henjutsuLevel>", File.ReadAllText(kept.Path))
            ' Save Settings off: nothing is written.
            EH_Calculator.My.Settings.saveSettings = False
            EH_Calculator.My.Settings.henjutsuLevel = 456
            RunMain(Sub(m) m.Close())
            Assert.Contains("<henjutsuLevel>123</henjutsuLevel>", File.ReadAllText(kept.Path))

            ' Splash on: the main window waits for the splash's 5-second timer, and the splash is gone.
            EH_Calculator.My.Settings.showSplash = True
            Dim started As Date = Date.Now, waited As TimeSpan, splashOpen As Boolean = True
            RunMain(Sub(m)
                        waited = Date.Now - started
                        splashOpen = Application.OpenForms.OfType(Of frmSplash)().Any()
                        m.Close()
                    End Sub)
            Assert.InRange(waited.TotalSeconds, 4.9, 30)
            Assert.False(splashOpen)
        End Using
    End Sub

End Class
