' Stand-in for the SDK's script of a game (TCAdmin.GameHosting.SDK.Objects.GameScript): a script that
' runs on the game's servers at an event or when a user runs it, kept in the object store with its
' game's id (GameId). Running it on a game server can't be had here.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class GameScript
        Inherits GameItem

        Public Property OperatingSystem As Integer
            Get
                Return CInt(If(GetValue("OperatingSystem"), "0"))
            End Get
            Set(value As Integer)
                SetValue("OperatingSystem", value)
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

        Public Property ScriptEngine As String
            Get
                Return GetValue("ScriptEngine")
            End Get
            Set(value As String)
                SetValue("ScriptEngine", value)
            End Set
        End Property

        Public Property ExecutionOrder As Integer
            Get
                Return CInt(If(GetValue("ExecutionOrder"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ExecutionOrder", value)
            End Set
        End Property

        ''' <summary>The event of the service that runs the script.</summary>
        Public Property ServiceEvent As Resources.Objects.ServiceEvent
            Get
                Return CType(CInt(If(GetValue("ServiceEvent"), "0")), Resources.Objects.ServiceEvent)
            End Get
            Set(value As Resources.Objects.ServiceEvent)
                SetValue("ServiceEvent", CInt(value))
            End Set
        End Property

        Public Property IgnoreExecutionErrors As Boolean
            Get
                Return CBool(If(GetValue("IgnoreExecutionErrors"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("IgnoreExecutionErrors", value)
            End Set
        End Property

        Public Property AllowScheduling As Boolean
            Get
                Return CBool(If(GetValue("AllowScheduling"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("AllowScheduling", value)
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

        Public Property PromptVariables As Boolean
            Get
                Return CBool(If(GetValue("PromptVariables"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("PromptVariables", value)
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

        Public Property StopService As Boolean
            Get
                Return CBool(If(GetValue("StopService"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("StopService", value)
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

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property ServerOwnerAccess As Boolean
            Get
                Return CBool(If(GetValue("ServerOwnerAccess"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ServerOwnerAccess", value)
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

        Public Property OutputFilters As String
            Get
                Return GetValue("OutputFilters")
            End Get
            Set(value As String)
                SetValue("OutputFilters", value)
            End Set
        End Property

        Public Property ExecuteAsServiceUser As Boolean
            Get
                Return CBool(If(GetValue("ExecuteAsServiceUser"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("ExecuteAsServiceUser", value)
            End Set
        End Property

        Public Property CustomPrompt As String
            Get
                Return GetValue("CustomPrompt")
            End Get
            Set(value As String)
                SetValue("CustomPrompt", value)
            End Set
        End Property

        Public Property ScriptContents As String
            Get
                Return GetValue("ScriptContents")
            End Get
            Set(value As String)
                SetValue("ScriptContents", value)
            End Set
        End Property

        ''' <summary>A grid of them shows the description, event and execution order.</summary>
        Protected Overrides ReadOnly Property ShownColumns As String() = {"Description", "ServiceEvent", "ExecutionOrder"}
    End Class
End Namespace
