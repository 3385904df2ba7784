' Stand-in for the game-hosting SDK's enums of a mod's file lines
' (TCAdmin.GameHosting.SDK.Resources.Objects.AddLineEvent, AddLineType): the lists of the mod's add
' and remove line forms that name them by EnumType show their members.
Namespace TCAdmin.GameHosting.SDK.Resources.Objects
    ''' <summary>When a mod's line is added, replaced or removed: as the mod is installed or uninstalled.</summary>
    Public Enum AddLineEvent
        Install = 1
        Uninstall = 2
    End Enum

    ''' <summary>Where a line goes: at the start or end of the file, before or after the line found, or in its place.</summary>
    Public Enum AddLineType
        StartOfFile = 1
        EndOfFile = 2
        BeforeLine = 3
        AfterLine = 4
        ReplaceLine = 5
    End Enum
End Namespace
