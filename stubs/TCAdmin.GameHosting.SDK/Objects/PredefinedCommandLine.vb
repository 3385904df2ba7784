' Stand-in for the game-hosting SDK's predefined command line of a game
' (TCAdmin.GameHosting.SDK.Objects.PredefinedCommandLine): a command line (it may hold variables) that
' the game's servers offer on their command line page; kept in the object store with its game's id.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class PredefinedCommandLine
        Inherits GameItem

        Public Property Description As String
            Get
                Return GetValue("Description")
            End Get
            Set(value As String)
                SetValue("Description", value)
            End Set
        End Property

        Public Property CommandLine As String
            Get
                Return GetValue("CommandLine")
            End Get
            Set(value As String)
                SetValue("CommandLine", value)
            End Set
        End Property

        Protected Overrides ReadOnly Property ShownColumns As String() = {"Description", "CommandLine"}
    End Class
End Namespace
