' Stand-in for the SDK's server object (TCAdmin.SDK.Objects.Server): a machine the panel manages,
' kept in the object store, by name. The settings of its form that nothing else reads are kept by
' name (Setting). What the pages ask of the machine itself goes to its monitor (GetMonitor), here the
' monitor stand-in.
Namespace TCAdmin.SDK.Objects
    Public Class Server
        Inherits ObjectBase

        Public ReadOnly Property ServerId As Integer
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

        Public Property PrimaryIp As String
            Get
                Return GetValue("PrimaryIp")
            End Get
            Set(value As String)
                SetValue("PrimaryIp", value)
            End Set
        End Property

        Public Property OperatingSystem As Resources.Objects.OperatingSystem
            Get
                Return CType(CInt(If(GetValue("OperatingSystem"), "1")), Resources.Objects.OperatingSystem)
            End Get
            Set(value As Resources.Objects.OperatingSystem)
                SetValue("OperatingSystem", CInt(value))
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return CBool(If(GetValue("Enabled"), "True"))
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        Public Property IsMaster As Boolean
            Get
                Return CBool(If(GetValue("IsMaster"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("IsMaster", value)
            End Set
        End Property

        Public Property DatacenterId As Integer
            Get
                Return CInt(If(GetValue("DatacenterId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("DatacenterId", value)
            End Set
        End Property

        Public Property PrivateNetworkId As Integer
            Get
                Return CInt(If(GetValue("PrivateNetworkId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("PrivateNetworkId", value)
            End Set
        End Property

        ''' <summary>The user the server is given to (0: none).</summary>
        Public Property OwnerId As Integer
            Get
                Return CInt(If(GetValue("OwnerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("OwnerId", value)
            End Set
        End Property

        ''' <summary>Another setting of the server's form, by name (Nothing: not set).</summary>
        Public Property Setting(name As String) As String
            Get
                Return GetValue(name)
            End Get
            Set(value As String)
                SetValue(name, value)
            End Set
        End Property

        ''' <summary>The server's IP addresses.</summary>
        Public Function GetIps() As List(Of ServerIp)
            Dim id As Integer = Me.Id
            Return GetList(Of ServerIp)().FindAll(Function(ip) ip.ServerId = id)
        End Function

        ''' <summary>The server's monitor.</summary>
        Public Function GetMonitor() As ServerMonitor
            Return New ServerMonitor(Me)
        End Function

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "PrimaryIp", "OperatingSystem", "Enabled"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
