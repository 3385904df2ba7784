' Stand-in for the game-hosting SDK's display enums of a game's sub-items
' (TCAdmin.GameHosting.SDK.Resources.Objects): the lists of the map and script forms that name them by
' EnumType show their members.
Namespace TCAdmin.GameHosting.SDK.Resources.Objects
    ''' <summary>How a map pack brings its maps: one compressed file extracted to a folder, or the files of some extensions copied.</summary>
    Public Enum MapPackType
        CompressedFile = 1
        FileExtensions = 2
    End Enum

    ''' <summary>When a game's script runs: on a user's request (a custom action) or at an event of the game server.</summary>
    Public Enum ServiceEvent
        CustomAction = 0
        AfterCreate = 1
        BeforeStart = 2
        AfterStart = 3
        BeforeStop = 4
        AfterStop = 5
        AfterReinstall = 6
        BeforeDelete = 7
        AfterUpdate = 8
        AfterModInstall = 9
        AfterModUninstall = 10
    End Enum
End Namespace
