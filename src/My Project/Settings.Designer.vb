Option Strict Off
Option Explicit On

Namespace My

    'Written by hand: the SDK does not generate My.Settings. Settings in an app.config override the
    'defaults below; the connection string's default is relative to the working folder.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=AdventureWorks.db;Mode=ReadOnly")>  _
        Public ReadOnly Property AdventureWorksConnectionString() As String
            Get
                Return CType(Me("AdventureWorksConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ParameterDemo.My.MySettings
            Get
                Return Global.ParameterDemo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
