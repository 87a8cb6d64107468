Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default]() As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/FlogStore/")>
        Public ReadOnly Property UpdateServer() As String
            Get
                Return CType(Me("UpdateServer"), String)
            End Get
        End Property
    End Class

    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.FOSC_Updater.My.MySettings
            Get
                Return Global.FOSC_Updater.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
