' Stand-in for the SDK's update of a game (TCAdmin.GameHosting.SDK.Objects.GameUpdate): files that
' bring the game's servers up to date (for Windows and Linux, and where they go), kept in the object
' store with its game's id (GameId). Installing it on a game server can't be had here.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameUpdate
        Inherits GameItem

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property UpdateGroup As String
            Get
                Return GetValue("UpdateGroup")
            End Get
            Set(value As String)
                SetValue("UpdateGroup", value)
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

        Public Property WindowsFile As String
            Get
                Return GetValue("WindowsFile")
            End Get
            Set(value As String)
                SetValue("WindowsFile", value)
            End Set
        End Property

        Public Property LinuxFile As String
            Get
                Return GetValue("LinuxFile")
            End Get
            Set(value As String)
                SetValue("LinuxFile", value)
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

        Public Property InstalledByDefault As Boolean
            Get
                Return CBool(If(GetValue("InstalledByDefault"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("InstalledByDefault", value)
            End Set
        End Property

        Public Property Reinstallable As Boolean
            Get
                Return CBool(If(GetValue("Reinstallable"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Reinstallable", value)
            End Set
        End Property

        Public Property UserAccess As Boolean
            Get
                Return CBool(If(GetValue("UserAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("UserAccess", value)
            End Set
        End Property

        Public Property ResellerAccess As Boolean
            Get
                Return CBool(If(GetValue("ResellerAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ResellerAccess", value)
            End Set
        End Property

        Public Property SubAdminAccess As Boolean
            Get
                Return CBool(If(GetValue("SubAdminAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("SubAdminAccess", value)
            End Set
        End Property

        Public Property ViewOrder As Integer
            Get
                Return CInt(If(GetValue("ViewOrder"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ViewOrder", value)
            End Set
        End Property

        ''' <summary>A grid of them shows the name, group and view order.</summary>
        Protected Overrides ReadOnly Property ShownColumns As String() = {"Name", "UpdateGroup", "ViewOrder"}
    End Class
End Namespace
