' Stand-in for the SDK's game service object (TCAdmin.GameHosting.SDK.Objects.Service): a game
' server of a user, kept in the object store, with the game's short name and the address players
' connect to. The game server itself can't be had here.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class Service
        Inherits TCAdmin.SDK.Objects.ObjectBase

        Public ReadOnly Property UniqueServiceId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property UserId As Integer
            Get
                Return CInt(If(GetValue("UserId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("UserId", value)
            End Set
        End Property

        Public Property GameShortName As String
            Get
                Return GetValue("GameShortName")
            End Get
            Set(value As String)
                SetValue("GameShortName", value)
            End Set
        End Property

        Public Property IpAddress As String
            Get
                Return GetValue("IpAddress")
            End Get
            Set(value As String)
                SetValue("IpAddress", value)
            End Set
        End Property

        Public Property GamePort As Integer
            Get
                Return CInt(If(GetValue("GamePort"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GamePort", value)
            End Set
        End Property

        Public ReadOnly Property GameShortNameAndConnectionInfo As String
            Get
                Return String.Format("{0} - {1}:{2}", Me.GameShortName, Me.IpAddress, Me.GamePort)
            End Get
        End Property
    End Class
End Namespace
