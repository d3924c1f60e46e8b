Namespace My
    ' The program's settings: the connection to the CCSites database beside the exe, which
    ' app.config may point elsewhere.
    Partial Friend NotInheritable Class MySettings
        Inherits System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        <System.Configuration.ApplicationScopedSetting(),
         System.Configuration.DefaultSettingValue("Data Source=|DataDirectory|/CCSites.db")>
        Public ReadOnly Property CCSitesConnectionString As String
            Get
                Return CStr(Me("CCSitesConnectionString"))
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings As Global.RenviRio.My.MySettings
            Get
                Return Global.RenviRio.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
