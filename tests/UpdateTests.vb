Imports System.IO
Imports System.Net

Public Class UpdateTests

    ''' <summary>
    ''' The update check through the stand-in server, reached as the program reaches it: Mono's
    ''' web requests go through http_proxy, here over TLS that trusts the stand-in's certificate.
    ''' </summary>
    <Fact>
    Public Sub CheckForUpdatesAgainstStandInServer()
        ResetSettings()
        Dim xmlFile As String = Path.GetTempFileName()
        Dim listener = UpdateServer.UpdateServer.Start(0)
        Dim server As New Threading.Thread(Sub() UpdateServer.UpdateServer.Serve(listener, xmlFile)) With {.IsBackground = True}
        server.Start()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Dim log As String = UseBrowserStandIn()
        Dim overTls As Boolean = False
        ServicePointManager.ServerCertificateValidationCallback =
            Function(sender, cert, chain, errors) As Boolean
                overTls = cert.GetCertHashString() = UpdateServer.UpdateServer.Certificate.Thumbprint
                Return overTls
            End Function
        Try
            ' The build is 3.0.0.0, so 9.0 is newer: Yes hands the download address to the browser.
            File.WriteAllText(xmlFile, "<update><Version>9.0</Version><URL>http://updates.example/get.html</URL></update>")
            Using boxes As New MessageBoxAnswerer(DialogResult.Yes)
                mUpdate.CheckForUpdates()
                Assert.Equal({"A new update has been found. Proceed to the Download Page?"}, boxes.Seen)
            End Using
            Assert.True(overTls)
            Assert.Equal("http://updates.example/get.html", BrowserLog(log))
            Assert.True((Date.Now - EH_Calculator.My.Settings.lastUpdateCheck).TotalMinutes < 1)

            File.WriteAllText(xmlFile, "<update><Version>3.0.0.0</Version></update>")
            Using boxes As New MessageBoxAnswerer()
                mUpdate.CheckForUpdates()
                Assert.Equal({"You have the most up-to-date version."}, boxes.Seen)
            End Using

            ' An empty Version counts as no answer, and the last check date stays.
            Dim lastCheck As New Date(2020, 5, 6)
            EH_Calculator.My.Settings.lastUpdateCheck = lastCheck
            File.WriteAllText(xmlFile, "<update><Version></Version></update>")
            Using boxes As New MessageBoxAnswerer()
                mUpdate.CheckForUpdates()
                Assert.Equal({"Could not contact update server."}, boxes.Seen)
            End Using
            Assert.Equal(lastCheck, EH_Calculator.My.Settings.lastUpdateCheck)

            ' So does a server that can't be reached.
            listener.Stop()
            Using boxes As New MessageBoxAnswerer()
                mUpdate.CheckForUpdates()
                Assert.Equal({"Could not contact update server."}, boxes.Seen)
            End Using
        Finally
            ServicePointManager.ServerCertificateValidationCallback = Nothing
            listener.Stop()
            File.Delete(xmlFile)
            File.Delete(log)
        End Try
    End Sub

End Class
