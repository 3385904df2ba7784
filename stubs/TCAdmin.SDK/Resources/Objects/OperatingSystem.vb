' Stand-in for the SDK's operating system enum (TCAdmin.SDK.Resources.Objects.OperatingSystem): the
' systems a game runs on, which the game form's list shows, and those a server runs.
Namespace TCAdmin.SDK.Resources.Objects
    Public Enum OperatingSystem
        Windows = 1
        Linux = 2
    End Enum
End Namespace
