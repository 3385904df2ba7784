' Stand-in for the game-hosting SDK's display enums of a game (TCAdmin.GameHosting.SDK.Resources.Objects):
' the lists of the game form that name them by EnumType show their members.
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
End Namespace
