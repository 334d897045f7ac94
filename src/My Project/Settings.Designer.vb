Namespace My

    ''' <summary>
    ''' The application-scoped settings of Settings.settings. A host's config file may override
    ''' them; otherwise the default values below apply.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8089/pmsWebService.asmx")>
        Public ReadOnly Property PmsGuidSourceNet4_com_telsavia_pmsWebService() As String
            Get
                Return CType(Me("PmsGuidSourceNet4_com_telsavia_pmsWebService"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8089/Service.asmx")>
        Public ReadOnly Property PmsGuidSourceNet4_pmswebservice_Service() As String
            Get
                Return CType(Me("PmsGuidSourceNet4_pmswebservice_Service"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.PmsGuidSourceNet4.My.MySettings
            Get
                Return Global.PmsGuidSourceNet4.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
