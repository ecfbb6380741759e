Namespace My

    ''' <summary>
    ''' Binds My.Settings to PortableSettingsProvider, so the values live in settings.xml beside
    ''' the executable.
    ''' </summary>
    <Global.System.Configuration.SettingsProvider(GetType(PortableSettingsProvider))> _
    Partial Friend NotInheritable Class MySettings
    End Class

End Namespace
