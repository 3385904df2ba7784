' Stand-in for what the game-hosting SDK's file lines of a mod share (TCAdmin.GameHosting.SDK.Objects.ModLine):
' a line looked for in a file of the game server (ModAddLine, ModRemoveLine), on an operating system
' and at an event, kept in the object store with its mod (ModId) and the mod's game.
Imports TCAdmin.GameHosting.SDK.Resources.Objects

Namespace TCAdmin.GameHosting.SDK.Objects
    Public MustInherit Class ModLine
        Inherits GameItem

        Public Property ModId As Integer
            Get
                Return CInt(If(GetValue("ModId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ModId", value)
            End Set
        End Property

        Public Property OperatingSystem As TCAdmin.SDK.Resources.Objects.OperatingSystem
            Get
                Return CType(CInt(If(GetValue("OperatingSystem"), "1")), TCAdmin.SDK.Resources.Objects.OperatingSystem)
            End Get
            Set(value As TCAdmin.SDK.Resources.Objects.OperatingSystem)
                SetValue("OperatingSystem", CInt(value))
            End Set
        End Property

        Public Property [Event] As AddLineEvent
            Get
                Return CType(CInt(If(GetValue("Event"), "1")), AddLineEvent)
            End Get
            Set(value As AddLineEvent)
                SetValue("Event", CInt(value))
            End Set
        End Property

        ''' <summary>The file, relative to the game server's folder.</summary>
        Public Property File As String
            Get
                Return GetValue("File")
            End Get
            Set(value As String)
                SetValue("File", value)
            End Set
        End Property

        ''' <summary>The line looked for (a regular expression when RegEx).</summary>
        Public Property FindLine As String
            Get
                Return GetValue("FindLine")
            End Get
            Set(value As String)
                SetValue("FindLine", value)
            End Set
        End Property

        Public Property RegEx As Boolean
            Get
                Return GetValue("RegEx") = "True"
            End Get
            Set(value As Boolean)
                SetValue("RegEx", value)
            End Set
        End Property

        ''' <summary>Whether the install fails when the line can't be changed.</summary>
        Public Property ErrorIfFails As Boolean
            Get
                Return GetValue("ErrorIfFails") = "True"
            End Get
            Set(value As Boolean)
                SetValue("ErrorIfFails", value)
            End Set
        End Property
    End Class
End Namespace
