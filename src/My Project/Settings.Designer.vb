Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DisableEULA() As Boolean
            Get
                Return CType(Me("DisableEULA"), Boolean)
            End Get
            Set
                Me("DisableEULA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property PlayerListRefreshEnabled() As Boolean
            Get
                Return CType(Me("PlayerListRefreshEnabled"), Boolean)
            End Get
            Set
                Me("PlayerListRefreshEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_Min2Tray() As Boolean
            Get
                Return CType(Me("CS_Min2Tray"), Boolean)
            End Get
            Set
                Me("CS_Min2Tray") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_StartWithWindows() As Boolean
            Get
                Return CType(Me("CS_StartWithWindows"), Boolean)
            End Get
            Set
                Me("CS_StartWithWindows") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_UpdateCheckEnabled() As Boolean
            Get
                Return CType(Me("CS_UpdateCheckEnabled"), Boolean)
            End Get
            Set
                Me("CS_UpdateCheckEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_UpdateCheckImmediate() As Boolean
            Get
                Return CType(Me("CS_UpdateCheckImmediate"), Boolean)
            End Get
            Set
                Me("CS_UpdateCheckImmediate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property HealthCheckEnabled() As Boolean
            Get
                Return CType(Me("HealthCheckEnabled"), Boolean)
            End Get
            Set
                Me("HealthCheckEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ServerParamListen() As Boolean
            Get
                Return CType(Me("ServerParamListen"), Boolean)
            End Get
            Set
                Me("ServerParamListen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_PlayerListRefreshEnabled() As Boolean
            Get
                Return CType(Me("CS_PlayerListRefreshEnabled"), Boolean)
            End Get
            Set
                Me("CS_PlayerListRefreshEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_PlayerChatRefreshEnabled() As Boolean
            Get
                Return CType(Me("CS_PlayerChatRefreshEnabled"), Boolean)
            End Get
            Set
                Me("CS_PlayerChatRefreshEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_CATUpdateCheckOnStartEnabled() As Boolean
            Get
                Return CType(Me("CS_CATUpdateCheckOnStartEnabled"), Boolean)
            End Get
            Set
                Me("CS_CATUpdateCheckOnStartEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CS_CATAlphaUpdateCheckOnStartEnabled() As Boolean
            Get
                Return CType(Me("CS_CATAlphaUpdateCheckOnStartEnabled"), Boolean)
            End Get
            Set
                Me("CS_CATAlphaUpdateCheckOnStartEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property UpgradeValidateFiles() As Boolean
            Get
                Return CType(Me("UpgradeValidateFiles"), Boolean)
            End Get
            Set
                Me("UpgradeValidateFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property ServerParamNoSteamClient() As Boolean
            Get
                Return CType(Me("ServerParamNoSteamClient"), Boolean)
            End Get
            Set
                Me("ServerParamNoSteamClient") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property ServerParamLog() As Boolean
            Get
                Return CType(Me("ServerParamLog"), Boolean)
            End Get
            Set
                Me("ServerParamLog") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property ServerParamGame() As Boolean
            Get
                Return CType(Me("ServerParamGame"), Boolean)
            End Get
            Set
                Me("ServerParamGame") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property ServerParamServer() As Boolean
            Get
                Return CType(Me("ServerParamServer"), Boolean)
            End Get
            Set
                Me("ServerParamServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property PlayerListRefreshInterval() As Integer
            Get
                Return CType(Me("PlayerListRefreshInterval"), Integer)
            End Get
            Set
                Me("PlayerListRefreshInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("60")>
        Public Property CS_UpdateCheckMinutes() As Integer
            Get
                Return CType(Me("CS_UpdateCheckMinutes"), Integer)
            End Get
            Set
                Me("CS_UpdateCheckMinutes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")>
        Public Property HealthCheckInterval() As Integer
            Get
                Return CType(Me("HealthCheckInterval"), Integer)
            End Get
            Set
                Me("HealthCheckInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property CS_PlayerListRefreshInterval() As Integer
            Get
                Return CType(Me("CS_PlayerListRefreshInterval"), Integer)
            End Get
            Set
                Me("CS_PlayerListRefreshInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property CS_PlayerChatRefreshInterval() As Integer
            Get
                Return CType(Me("CS_PlayerChatRefreshInterval"), Integer)
            End Get
            Set
                Me("CS_PlayerChatRefreshInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>
        Public Property GameServerIP() As String
            Get
                Return CType(Me("GameServerIP"), String)
            End Get
            Set
                Me("GameServerIP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("27016")>
        Public Property GameServerPort() As String
            Get
                Return CType(Me("GameServerPort"), String)
            End Get
            Set
                Me("GameServerPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property SteamCMDPath() As String
            Get
                Return CType(Me("SteamCMDPath"), String)
            End Get
            Set
                Me("SteamCMDPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ServerInstallPath() As String
            Get
                Return CType(Me("ServerInstallPath"), String)
            End Get
            Set
                Me("ServerInstallPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("ConanSandboxServer.exe")>
        Public Property ServerEXEFile() As String
            Get
                Return CType(Me("ServerEXEFile"), String)
            End Get
            Set
                Me("ServerEXEFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("All")>
        Public Property CS_PlayerFilterDefault() As String
            Get
                Return CType(Me("CS_PlayerFilterDefault"), String)
            End Get
            Set
                Me("CS_PlayerFilterDefault") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("yyyy-MM-dd HH:mm:ss")>
        Public Property CS_DateTimeFormat() As String
            Get
                Return CType(Me("CS_DateTimeFormat"), String)
            End Get
            Set
                Me("CS_DateTimeFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("yyyy-MM-dd")>
        Public Property CS_DateFormat() As String
            Get
                Return CType(Me("CS_DateFormat"), String)
            End Get
            Set
                Me("CS_DateFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("HH:mm:ss")>
        Public Property CS_TimeFormat() As String
            Get
                Return CType(Me("CS_TimeFormat"), String)
            End Get
            Set
                Me("CS_TimeFormat") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.CAT.My.MySettings
            Get
                Return Global.CAT.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
