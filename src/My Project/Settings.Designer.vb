Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|tellavikdb.db")> _
        Public ReadOnly Property tellavikdbConnectionString() As String
            Get
                Return CType(Me("tellavikdbConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/public/file/aggiornamenti/tellavik.php")> _
        Public ReadOnly Property IndirizzoVersione() As String
            Get
                Return CType(Me("IndirizzoVersione"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("https://updates.example/public/file/aggiornamenti/TellaVikAgg.zip")> _
        Public ReadOnly Property IndirizzoPacchetto() As String
            Get
                Return CType(Me("IndirizzoPacchetto"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.updates-server.example/public/file/aggiornamenti/TellaVikAgg.zip")> _
        Public ReadOnly Property IndirizzoDownload() As String
            Get
                Return CType(Me("IndirizzoDownload"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.TellaVik.My.MySettings
            Get
                Return Global.TellaVik.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
