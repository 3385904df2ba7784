' Stand-in for the SDK's server IP object (TCAdmin.SDK.Objects.ServerIp): an IP address of a server,
' kept in the object store; a server IP is known by its server and its address.
Namespace TCAdmin.SDK.Objects
    Public Class ServerIp
        Inherits ObjectBase

        Public Property ServerId As Integer
            Get
                Return CInt(If(GetValue("ServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ServerId", value)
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

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = c.Name = "IpAddress")
            Return columns
        End Function

        ''' <summary>The IP of this address on the server, or Nothing.</summary>
        Public Shared Function GetServerIp(serverId As Integer, ipAddress As String) As ServerIp
            Return GetList(Of ServerIp)().Find(Function(ip) ip.ServerId = serverId AndAlso String.Equals(ip.IpAddress, ipAddress, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class
End Namespace
