' Stand-in for the game-hosting SDK's line that a mod adds to a file of the game server
' (TCAdmin.GameHosting.SDK.Objects.ModAddLine), or puts in the place of the line found; kept in the
' object store with its mod and game.
Imports TCAdmin.GameHosting.SDK.Resources.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    ''' <summary>A line a mod adds to a file, or puts in the place of the line found.</summary>
    Public Class ModAddLine
        Inherits ModLine

        Public Property Position As AddLineType
            Get
                Return CType(CInt(If(GetValue("Position"), "2")), AddLineType)
            End Get
            Set(value As AddLineType)
                SetValue("Position", CInt(value))
            End Set
        End Property

        Public Property NewLine As String
            Get
                Return GetValue("NewLine")
            End Get
            Set(value As String)
                SetValue("NewLine", value)
            End Set
        End Property

        Public Property SkipIfExists As Boolean
            Get
                Return GetValue("SkipIfExists") = "True"
            End Get
            Set(value As Boolean)
                SetValue("SkipIfExists", value)
            End Set
        End Property

        Protected Overrides ReadOnly Property ShownColumns As String() = {"OperatingSystem", "Event", "File", "Position", "FindLine", "NewLine"}
    End Class
End Namespace
