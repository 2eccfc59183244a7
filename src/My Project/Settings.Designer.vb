Namespace My
    ' Application settings; the SMS web service's address is read by the SOAP client in Reference.vb.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8091/SmsV2.asmx")> _
        Public ReadOnly Property WindowsApplication1_com_payam_resan_www_SmsV2() As String
            Get
                Return CType(Me("WindowsApplication1_com_payam_resan_www_SmsV2"), String)
            End Get
        End Property
    End Class
End Namespace
