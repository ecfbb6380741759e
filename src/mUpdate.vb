Imports System.Xml

Module mUpdate
    ' Indicates where to get the XML file from. https, so the answer can't be forged on the way.
    Private Const XMLURL As String = "https://updates.example/EHCalc/update.xml"

    ''' <summary>
    ''' Reads Version and URL from the update XML. If either element appears more than once, the
    ''' last one wins.
    ''' </summary>
    Public Sub CheckForUpdates()
        Dim strLatestVersion As String = ""
        Dim strLatestURL As String = ""

        ' Create an XmlTextReader to read the update XML file.
        ' A server that can't be reached leaves the Version empty, which the check below reports.
        Try
            Using reader As XmlTextReader = New XmlTextReader(XMLURL)
                ' Ignore skips a DOCTYPE instead of throwing, and no external DTD is fetched.
                reader.DtdProcessing = DtdProcessing.Ignore
                ' Loop through the Xml nodes.
                While reader.Read()
                    ' If this is a node then look to the Name to find the correct property of
                    ' the App Version XML element and read in the value from the text.

                    ' ReadElementString leaves the reader on the following node, so a Version or
                    ' URL element right after the one just read is read here before Read moves
                    ' past it.
                    Do
                        If (reader.NodeType = XmlNodeType.Element And reader.Name = "Version") Then
                            strLatestVersion = reader.ReadElementString("Version")
                        End If

                        If (reader.NodeType = XmlNodeType.Element And reader.Name = "URL") Then
                            strLatestURL = reader.ReadElementString("URL")
                        End If
                    Loop While reader.NodeType = XmlNodeType.Element And (reader.Name = "Version" Or reader.Name = "URL")
                End While
            End Using
        Catch ex As System.Net.WebException
        End Try

        ' A missing or empty Version element counts as an unreachable server, and lastUpdateCheck
        ' is left unchanged.
        If String.IsNullOrEmpty(strLatestVersion) Then
            MessageBox.Show("Could not contact update server.", "EH Calculator Update", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        My.Settings.lastUpdateCheck = Date.Now

        Dim latestVersion As New Version(strLatestVersion)
        ' Parts compare numerically, so 1.2 is older than 1.10. A negative result means the
        ' installed build is older.
        If My.Application.Info.Version.CompareTo(latestVersion) < 0 Then
            Dim dgRes As DialogResult = MessageBox.Show("A new update has been found. Proceed to the Download Page?", "EH Calculator Update", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dgRes = Windows.Forms.DialogResult.Yes Then
                Dim latestUri As Uri = Nothing
                ' Only absolute http or https addresses reach openWebBrowser.
                If Uri.TryCreate(strLatestURL, UriKind.Absolute, latestUri) AndAlso _
                   (latestUri.Scheme = Uri.UriSchemeHttp OrElse latestUri.Scheme = Uri.UriSchemeHttps) Then
                    openWebBrowser(latestUri.AbsoluteUri)
                Else
                    MessageBox.Show("The update server returned an invalid download address.", "EH Calculator Update", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        Else
            MessageBox.Show("You have the most up-to-date version.", "EH Calculator Update", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Module
