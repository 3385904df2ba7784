' Stand-in for the game-hosting SDK's line that a mod removes from a file of the game server
' (TCAdmin.GameHosting.SDK.Objects.ModRemoveLine); kept in the object store with its mod and game.
Namespace TCAdmin.GameHosting.SDK.Objects
    ''' <summary>A line a mod removes from a file.</summary>
    Public Class ModRemoveLine
        Inherits ModLine

        Protected Overrides ReadOnly Property ShownColumns As String() = {"OperatingSystem", "Event", "File", "FindLine"}
    End Class
End Namespace
