Namespace My

    'The program's settings, read from JackPot.exe.config (App.config); the defaults below are the same.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        'The game server's address.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8090/")> _
        Public ReadOnly Property ServerUrl() As String
            Get
                Return CType(Me("ServerUrl"), String)
            End Get
        End Property

        'Debug mode leaves the display, the taskbar and the window order alone.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public ReadOnly Property DebugMode() As Boolean
            Get
                Return CType(Me("DebugMode"), Boolean)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.JackPot.My.MySettings
            Get
                Return Global.JackPot.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
