' Stand-in for the game-hosting SDK's display enums of a game (TCAdmin.GameHosting.SDK.Resources.Objects):
' the lists of the game form that name them by EnumType show their members, the flag place holders
' of the game import dialog and the query monitoring forms those they name by FlagType.
Namespace TCAdmin.GameHosting.SDK.Resources.Objects
    ''' <summary>Which user a game service runs as.</summary>
    Public Enum RunAs
        ServiceUser
        SpecificUser
        LocalSystem
    End Enum

    ''' <summary>How a game's ports are kept apart from other services' ports.</summary>
    Public Enum UniquePorts
        UniqueIpAndPort
        UniquePort
        UniqueIp
    End Enum

    ''' <summary>What is done with a game's external download once it is saved.</summary>
    Public Enum ExternalDownloadExtractOptions
        None
        Extract
        ExtractAndDelete
    End Enum

    ''' <summary>What the game import dialog takes of an exported game (Game.Import): the game's own settings and each kind of its sub-items.</summary>
    <Flags>
    Public Enum ImportFeatures
        Settings = 1
        ConfigFiles = 2
        CustomVariables = 4
        Mods = 8
        MapPacks = 16
        Scripts = 32
        Updates = 64
        Keys = 128
        Links = 256
        MailTemplates = 512
        FileSystemPermissions = 1024
        QueryMonitoringRules = 2048
    End Enum

    ''' <summary>What the query monitoring of a game does to a service on a detection (a failed query, more slots, a private service turned public, the branding gone, a rule met): the service's own actions.</summary>
    <Flags>
    Public Enum QueryMonitoringActions
        Restart = 1
        [Stop] = 2
        Suspend = 4
    End Enum
End Namespace
