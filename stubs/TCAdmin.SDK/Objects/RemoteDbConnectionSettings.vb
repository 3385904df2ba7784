' Stand-in for the SDK's remote database connection settings (the database connection that the
' panel's remote servers use): the one record of its class in the object store (Id 1). Unset,
' remote connections are enabled, with no server.
Namespace TCAdmin.SDK.Objects
    Public Class RemoteDbConnectionSettings
        Inherits ObjectBase

        Public Property Enabled As Boolean
            Get
                Return GetValue("Enabled") <> "False"
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        Public Property Server As String
            Get
                Return GetValue("Server")
            End Get
            Set(value As String)
                SetValue("Server", value)
            End Set
        End Property

        Public Property User As String
            Get
                Return GetValue("User")
            End Get
            Set(value As String)
                SetValue("User", value)
            End Set
        End Property

        Public Property Password As String
            Get
                Return GetValue("Password")
            End Get
            Set(value As String)
                SetValue("Password", value)
            End Set
        End Property

        Public Property Database As String
            Get
                Return GetValue("Database")
            End Get
            Set(value As String)
                SetValue("Database", value)
            End Set
        End Property

        Public Property AdditionalParameters As String
            Get
                Return GetValue("AdditionalParameters")
            End Get
            Set(value As String)
                SetValue("AdditionalParameters", value)
            End Set
        End Property

        Public Shared Function GetSettings() As RemoteDbConnectionSettings
            Return If(GetById(Of RemoteDbConnectionSettings)(1), New RemoteDbConnectionSettings With {.Id = 1})
        End Function
    End Class
End Namespace
