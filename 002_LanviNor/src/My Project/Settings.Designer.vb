Namespace My

    ''' <summary>
    ''' The add-in's application settings: the portal service address the web reference starts
    ''' from, before DalmevelPortalUserServiceAuth points it at the configured server.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost/services/v1_1/DalmevelPortalUserService")> _
        Public ReadOnly Property LanviNor_NewDalmevelWebReference_DalmevelPortalUserService() As String
            Get
                Return CType(Me("LanviNor_NewDalmevelWebReference_DalmevelPortalUserService"), String)
            End Get
        End Property
    End Class
End Namespace
