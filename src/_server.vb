''' <summary>
''' Holds server launch, update, health-check, player-list and window settings as auto-implemented
''' properties with no logic of its own; string properties start as Nothing, and every Boolean and
''' Integer one starts at the value assigned to it here.
''' </summary>
Public Class _server
    Public Property ServerInstallPath As String
    Public Property ServerEXEFile As String
    Public Property SteamCMDPath As String
    Public Property ParamServerName As String
    Public Property ParamAdminPassword As String
    Public Property ParamGameServerPort As String
    Public Property ParamQueryPort As String
    Public Property ParamMaxPlayers As String
    Public Property ParamMultihome As String
    Public Property ParamNoSteamClient As Boolean = True
    Public Property ParamLog As Boolean = True
    Public Property ParamGame As Boolean = True
    Public Property ParamServer As Boolean = True
    Public Property ParamListen As Boolean = False
    Public Property HealthCheckEnabled As Boolean = False
    Public Property HealthCheckInterval As Integer = 1
    ''' <summary>
    ''' This flag and UpgradeValidateFiles are separate properties, both starting True, and setting
    ''' one does not change the other.
    ''' </summary>
    Public Property ValidateFilesOnUpgrade As Boolean = True
    Public Property UpgradeValidateFiles As Boolean = True
    Public Property GameServerIP As String
    Public Property GameServerPort As String
    Public Property PlayerListRefreshEnabled As Boolean = False
    ''' <summary>
    ''' Kept as a String, unlike the Integer HealthCheckInterval, so nothing here ensures it holds a
    ''' number.
    ''' </summary>
    Public Property PlayerListRefreshInterval As String
    Public Property CS_Min2Tray As Boolean = False
    Public Property CS_StartWithWindows As Boolean = False
End Class
