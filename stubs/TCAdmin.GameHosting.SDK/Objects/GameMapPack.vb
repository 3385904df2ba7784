' Stand-in for the SDK's map pack of a game (TCAdmin.GameHosting.SDK.Objects.GameMapPack): a set of
' maps that the game's servers can install, from a compressed file or from files with the given
' extensions, kept in the object store with its game's id (GameId). Installing it on a game server
' can't be had here.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameMapPack
        Inherits GameItem

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Comments As String
            Get
                Return GetValue("Comments")
            End Get
            Set(value As String)
                SetValue("Comments", value)
            End Set
        End Property

        ''' <summary>Where the maps come from: a compressed file, or files of the given extensions.</summary>
        Public Property MapPackType As Resources.Objects.MapPackType
            Get
                Return CType(CInt(If(GetValue("MapPackType"), "1")), Resources.Objects.MapPackType)
            End Get
            Set(value As Resources.Objects.MapPackType)
                SetValue("MapPackType", CInt(value))
            End Set
        End Property

        Public Property CompressedFile As String
            Get
                Return GetValue("CompressedFile")
            End Get
            Set(value As String)
                SetValue("CompressedFile", value)
            End Set
        End Property

        Public Property FileExtensions As String
            Get
                Return GetValue("FileExtensions")
            End Get
            Set(value As String)
                SetValue("FileExtensions", value)
            End Set
        End Property

        Public Property ExtractPath As String
            Get
                Return GetValue("ExtractPath")
            End Get
            Set(value As String)
                SetValue("ExtractPath", value)
            End Set
        End Property

        Public Property CopyPath As String
            Get
                Return GetValue("CopyPath")
            End Get
            Set(value As String)
                SetValue("CopyPath", value)
            End Set
        End Property

        Public Property ExtractFiles As Boolean
            Get
                Return CBool(If(GetValue("ExtractFiles"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ExtractFiles", value)
            End Set
        End Property

        ''' <summary>A grid of them shows the name, type and comments.</summary>
        Protected Overrides ReadOnly Property ShownColumns As String() = {"Name", "MapPackType", "Comments"}
    End Class
End Namespace
