' Stand-in for the SDK's datacenter object (TCAdmin.SDK.Objects.Datacenter): a place where servers
' stand, kept in the object store, with its name, location, fifteen custom fields and the remote
' database connection its servers use instead of the default one when enabled.
Namespace TCAdmin.SDK.Objects
    Public Class Datacenter
        Inherits ObjectBase

        Public ReadOnly Property DatacenterId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property Location As String
            Get
                Return GetValue("Location")
            End Get
            Set(value As String)
                SetValue("Location", value)
            End Set
        End Property

        ''' <summary>Custom field 1 to 15.</summary>
        Public Property CustomField(index As Integer) As String
            Get
                Return GetValue("CustomField" & index)
            End Get
            Set(value As String)
                SetValue("CustomField" & index, value)
            End Set
        End Property

        Public Property RemoteDbEnabled As Boolean
            Get
                Return CBool(If(GetValue("RemoteDbEnabled"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("RemoteDbEnabled", value)
            End Set
        End Property

        ''' <summary>The remote database connection's settings: Server, User, Password, Database, AdditionalParameters.</summary>
        Public Property RemoteDb(setting As String) As String
            Get
                Return GetValue("RemoteDb" & setting)
            End Get
            Set(value As String)
                SetValue("RemoteDb" & setting, value)
            End Set
        End Property

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "Location"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
