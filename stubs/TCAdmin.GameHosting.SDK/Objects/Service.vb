' Stand-in for the SDK's game service object (TCAdmin.GameHosting.SDK.Objects.Service): a game
' server of a user, kept in the object store, with its game and server, the game's short name, the
' address players connect to and the settings of its pages (name, slots, command line). The game
' server itself can't be had here.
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

        Public Property GameId As Integer
            Get
                Return CInt(If(GetValue("GameId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GameId", value)
            End Set
        End Property

        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
            End Set
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property QueryPort As Integer
            Get
                Return CInt(If(GetValue("QueryPort"), "0"))
            End Get
            Set(value As Integer)
                SetValue("QueryPort", value)
            End Set
        End Property

        Public Property RConPort As Integer
            Get
                Return CInt(If(GetValue("RConPort"), "0"))
            End Get
            Set(value As Integer)
                SetValue("RConPort", value)
            End Set
        End Property

        Public Property Slots As Integer
            Get
                Return CInt(If(GetValue("Slots"), "0"))
            End Get
            Set(value As Integer)
                SetValue("Slots", value)
            End Set
        End Property

        Public Property [Private] As Boolean
            Get
                Return GetValue("Private") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("Private", value)
            End Set
        End Property

        Public Property Branded As Boolean
            Get
                Return GetValue("Branded") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("Branded", value)
            End Set
        End Property

        Public Property CustomCommandLine As String
            Get
                Return GetValue("CustomCommandLine")
            End Get
            Set(value As String)
                SetValue("CustomCommandLine", value)
            End Set
        End Property



        ''' <summary>The service's game, or Nothing.</summary>
        Public ReadOnly Property Game As Game
            Get
                Return GetById(Of Game)(Me.GameId)
            End Get
        End Property

        ''' <summary>Values that other programs keep with the service, by key (none are set here).</summary>
        Public ReadOnly Property AppData As AppData
            Get
                Return New AppData(GetValue("AppData"))
            End Get
        End Property

        ''' <summary>The service of ?serviceid= of the current request, or Nothing.</summary>
        Public Shared Function GetSelectedService() As Service
            Dim context As System.Web.HttpContext = System.Web.HttpContext.Current
            Dim id As Integer
            If context Is Nothing OrElse Not Integer.TryParse(context.Request.QueryString("serviceid"), id) Then Return Nothing
            Return GetById(Of Service)(id)
        End Function

        Public ReadOnly Property GameShortNameAndConnectionInfo As String
            Get
                Return String.Format("{0} - {1}:{2}", Me.GameShortName, Me.IpAddress, Me.GamePort)
            End Get
        End Property

        ''' <summary>The grid of services shows its name, address, port and slots; the other settings are offered.</summary>
        Public Overrides Function GetGridColumns() As List(Of TCAdmin.SDK.Objects.GridColumnInfo)
            Dim shown As String() = {"Name", "IpAddress", "GamePort", "Slots"}
            Return MyBase.GetGridColumns().ConvertAll(Function(c) New TCAdmin.SDK.Objects.GridColumnInfo(c.Name, c.HeaderText, shown.Contains(c.Name)))
        End Function
    End Class
End Namespace
