Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The program's settings. The address of the deploy server comes from the program's config
    ''' file, with the built-in address as its default.
    ''' </summary>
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
         Global.System.Configuration.DefaultSettingValueAttribute("https://dotnettools.example/AppDeploy/AppDeployWS.asmx")> _
        Public ReadOnly Property CyroRix_AppDeploy_AppDeployWS() As String
            Get
                Return CType(Me("CyroRix_AppDeploy_AppDeployWS"), String)
            End Get
        End Property
    End Class

    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.CyroRix.My.MySettings
            Get
                Return Global.CyroRix.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
