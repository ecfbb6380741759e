' Keeps application settings in an XML file beside the executable rather than in the per-user
' configuration store. The settings framework reads through GetPropertyValues and writes through
' SetPropertyValues, which go through GetValue and SetValue. Both work on a single XmlDocument
' that SettingsXML loads on first use and keeps for the provider's lifetime. Settings that
' IsRoaming accepts sit directly under the root element; all others sit under a child element
' named after the computer, so one file can hold machine-local values for several PCs. Each write
' saves the whole document.
Imports System.Configuration
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml

Public Class PortableSettingsProvider
    Inherits SettingsProvider
    ''' <summary>
    ''' GetValue and SetValue also spell this root name out in their XPath queries, so those must
    ''' change together with it.
    ''' </summary>
    Const SETTINGSROOT As String = "EHCalc"
    ''' <summary>
    ''' Stays Nothing until the first SettingsXML access; after that every read and write shares
    ''' this one document.
    ''' </summary>
    Dim m_SettingsXML As XmlDocument = Nothing

    Public Sub New()
    End Sub

    Public Overrides Sub Initialize(ByVal name As String, ByVal col As System.Collections.Specialized.NameValueCollection)
        'Using "name" may be a security risk, just going to set the default app name
        MyBase.Initialize(Me.ApplicationName, col)
    End Sub

    Public Overrides Property ApplicationName() As String
        Get
            ' An empty or whitespace product name falls back to the executable's file name minus
            ' its extension, for example "calc.exe" gives "calc".
            If Application.ProductName.Trim.Length > 0 Then
                Return Application.ProductName
            Else
                Dim fi As FileInfo = New FileInfo(Application.ExecutablePath)
                Return fi.Name.Substring(0, fi.Name.Length - fi.Extension.Length)
            End If
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Overridable Function GetAppSettingsPath() As String
        ' The file lives next to the program, so saving needs write access to that folder.
        Dim fi As FileInfo = New FileInfo(Application.ExecutablePath)
        Return fi.DirectoryName
    End Function

    Public Overridable Function GetAppSettingsFilename() As String
        Return "settings.xml"
    End Function

    Public Overrides Sub SetPropertyValues(ByVal context As System.Configuration.SettingsContext, ByVal propvals As System.Configuration.SettingsPropertyValueCollection)
        For Each setting As SettingsPropertyValue In propvals
            Me.SetValue(setting)
        Next
        ' If saving fails, the in-memory document still holds the new values, so later reads
        ' through this provider still see them.
        Try
            Me.SettingsXML.Save(Path.Combine(Me.GetAppSettingsPath, Me.GetAppSettingsFilename))
        Catch ex As Exception
            'Ignore if cant save, probably a permision issue
        End Try
    End Sub

    Public Overrides Function GetPropertyValues(ByVal context As System.Configuration.SettingsContext, ByVal props As System.Configuration.SettingsPropertyCollection) As System.Configuration.SettingsPropertyValueCollection
        Dim values As SettingsPropertyValueCollection = New SettingsPropertyValueCollection
        For Each setting As SettingsProperty In props
            Dim value As SettingsPropertyValue = New SettingsPropertyValue(setting)
            ' Freshly read values are marked clean so the framework does not treat them as
            ' changes.
            value.IsDirty = False
            ' Only the raw string is supplied; the framework turns it into the property's type.
            value.SerializedValue = Me.GetValue(setting)
            values.Add(value)
        Next
        Return values
    End Function

    Private ReadOnly Property SettingsXML() As XmlDocument
        'If m_SettingsXML Is Nothing Then load the XML
        Get
            If m_SettingsXML Is Nothing Then
                m_SettingsXML = New XmlDocument
                Try
                    m_SettingsXML.Load(Path.Combine(Me.GetAppSettingsPath, Me.GetAppSettingsFilename))
                Catch ex As Exception
                    Dim xmlDec As XmlDeclaration = m_SettingsXML.CreateXmlDeclaration("1.0", "utf-8", String.Empty)
                    Dim oNode As XmlNode
                    m_SettingsXML.AppendChild(xmlDec)
                    oNode = m_SettingsXML.CreateNode(XmlNodeType.Element, SETTINGSROOT, "")
                    m_SettingsXML.AppendChild(oNode)
                End Try
            End If
            Return m_SettingsXML
        End Get
    End Property

    Private Function GetValue(ByVal setting As SettingsProperty) As String
        Dim ret As String = ""
        Try
            If Me.IsRoaming(setting) Then
                ' A missing node makes SelectSingleNode return Nothing, and reading InnerText then
                ' throws, which lands in the Catch below.
                ret = SettingsXML.SelectSingleNode("EHCalc/" & setting.Name).InnerText
            Else
                ret = SettingsXML.SelectSingleNode("EHCalc/" & My.Computer.Name & "/" & setting.Name).InnerText
            End If
        Catch ex As Exception
            ' A missing setting yields its declared default, or an empty string when it has none.
            If Not setting.DefaultValue Is Nothing Then
                ret = setting.DefaultValue.ToString
            Else
                ret = ""
            End If
        End Try
        Return ret
    End Function

    Private Sub SetValue(ByVal propVal As SettingsPropertyValue)
        Dim ReturnNode As XmlElement
        Dim PCNode As XmlElement
        Try
            If Me.IsRoaming(propVal.Property) Then
                ReturnNode = SettingsXML.SelectSingleNode("EHCalc/" & propVal.Name)
            Else
                ReturnNode = SettingsXML.SelectSingleNode("EHCalc/" & My.Computer.Name & "/" & propVal.Name)
            End If
        Catch ex As Exception
            ReturnNode = Nothing
        End Try
        ' Updating an existing node in place keeps each setting to a single element.
        If Not ReturnNode Is Nothing Then
            'The vale already existed, simply update it
            ReturnNode.InnerText = propVal.SerializedValue.ToString
        Else
            'It is a new value
            If Me.IsRoaming(propVal.Property) Then
                'This should be put in the roaming area
                ReturnNode = SettingsXML.CreateElement(propVal.Name)
                ReturnNode.InnerText = propVal.SerializedValue.ToString
                SettingsXML.SelectSingleNode(SETTINGSROOT).AppendChild(ReturnNode)
            Else
                'This should be put in the local area, it is just for this PC
                Try
                    ' A missing computer element comes back as Nothing rather than an exception,
                    ' so the check below creates it. For example, the first local setting saved on
                    ' a PC builds EHCalc, then the computer-name element, then the setting
                    ' element.
                    PCNode = SettingsXML.SelectSingleNode("EHCalc/" & My.Computer.Name)
                Catch ex As Exception
                    PCNode = SettingsXML.CreateElement(My.Computer.Name)
                    SettingsXML.SelectSingleNode(SETTINGSROOT).AppendChild(PCNode)
                End Try
                If PCNode Is Nothing Then
                    PCNode = SettingsXML.CreateElement(My.Computer.Name)
                    SettingsXML.SelectSingleNode(SETTINGSROOT).AppendChild(PCNode)
                End If
                ReturnNode = SettingsXML.CreateElement(propVal.Name)
                ReturnNode.InnerText = propVal.SerializedValue.ToString
                PCNode.AppendChild(ReturnNode)
            End If
        End If
    End Sub

    Private Function IsRoaming(ByVal prop As SettingsProperty) As Boolean
        With prop
            ' Returns True on the first SettingsManageabilityAttribute among the property's
            ' attributes. An empty attribute set, or one without it, gives False.
            For Each key As DictionaryEntry In .Attributes
                Dim attr As Attribute = CType(key.Value, Attribute)
                If TypeOf attr Is System.Configuration.SettingsManageabilityAttribute Then
                    Return True
                End If
            Next
        End With
        Return False
    End Function

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "PortableSettingsProvider"
        End Get
    End Property
End Class
