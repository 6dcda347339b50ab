Option Strict On
Option Explicit On

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=tcp:127.0.0.1,14330;Initial Catalog=EvvaRix;User ID=jaltavan;Password=jaltavan")>
        Public ReadOnly Property EvvaRixConnectionString() As String
            Get
                Return CType(Me("EvvaRixConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=tcp:127.0.0.1,14330;Initial Catalog=MCWork;User ID=jaltavan;Password=jaltavan")>
        Public ReadOnly Property MCWorkConnectionString() As String
            Get
                Return CType(Me("MCWorkConnectionString"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.JaltaVan.My.MySettings
            Get
                Return Global.JaltaVan.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
