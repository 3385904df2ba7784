' Stand-in for a game's file system permissions, kept in the object store with its game's id
' (GameId): the virtual directories of its game servers' root, with their permissions, as the
' virtual file system form writes them (XML). Applying them on a game server can't be had here.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameFileSystem
        Inherits GameItem

        Public Property Directories As String
            Get
                Return GetValue("Directories")
            End Get
            Set(value As String)
                SetValue("Directories", value)
            End Set
        End Property

        ''' <summary>The game's file system permissions, or new ones of the game.</summary>
        Public Shared Function GetGameFileSystem(gameId As Integer) As GameFileSystem
            Return If(GetList(Of GameFileSystem)().Find(Function(f) f.GameId = gameId), New GameFileSystem With {.GameId = gameId})
        End Function

        Protected Overrides ReadOnly Property ShownColumns As String() = {"GameId"}
    End Class
End Namespace
