' Stand-in for the SDK's key of a game (TCAdmin.GameHosting.SDK.Objects.GameKey): a licence key that a
' game server of the game (GameId) is given, on one server or any, kept in the object store. Handing
' keys to game servers can't be had here.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameKey
        Inherits GameItem

        Public Property Key As String
            Get
                Return GetValue("Key")
            End Get
            Set(value As String)
                SetValue("Key", value)
            End Set
        End Property

        ''' <summary>The server the key is used on; 0: any server.</summary>
        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
            End Set
        End Property

        ''' <summary>The key is hidden where it is used in the command line.</summary>
        Public Property Hide As Boolean
            Get
                Return CBool(If(GetValue("Hide"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Hide", value)
            End Set
        End Property

        ''' <summary>The key is kept when its game service is deleted.</summary>
        Public Property Reusable As Boolean
            Get
                Return CBool(If(GetValue("Reusable"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Reusable", value)
            End Set
        End Property

        ''' <summary>A game service has the key.</summary>
        Public Property Assigned As Boolean
            Get
                Return CBool(If(GetValue("Assigned"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Assigned", value)
            End Set
        End Property

        ''' <summary>A grid of them shows the key, its server, and whether it is reusable and assigned.</summary>
        Protected Overrides ReadOnly Property ShownColumns As String() = {"Key", "ServerId", "Reusable", "Assigned"}
    End Class
End Namespace
