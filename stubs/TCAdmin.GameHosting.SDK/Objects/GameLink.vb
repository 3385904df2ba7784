' Stand-in for the SDK's link of a game (TCAdmin.GameHosting.SDK.Objects.GameLink): a link that the
' game's servers show their users (its address may hold variables of the service), kept in the
' object store with its game's id (GameId).
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameLink
        Inherits GameItem

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Description As String
            Get
                Return GetValue("Description")
            End Get
            Set(value As String)
                SetValue("Description", value)
            End Set
        End Property

        ''' <summary>The address; it may hold variables of the service.</summary>
        Public Property Url As String
            Get
                Return GetValue("Url")
            End Get
            Set(value As String)
                SetValue("Url", value)
            End Set
        End Property

        Public Property ImageUrl As String
            Get
                Return GetValue("ImageUrl")
            End Get
            Set(value As String)
                SetValue("ImageUrl", value)
            End Set
        End Property

        Public Property NewWindow As Boolean
            Get
                Return CBool(If(GetValue("NewWindow"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("NewWindow", value)
            End Set
        End Property

        Public Property Iframe As Boolean
            Get
                Return CBool(If(GetValue("Iframe"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("Iframe", value)
            End Set
        End Property

        ''' <summary>A grid of them shows the name, description and address.</summary>
        Protected Overrides ReadOnly Property ShownColumns As String() = {"Name", "Description", "Url"}
    End Class
End Namespace
