' Stand-in for the SDK's virtual server object (TCAdmin.SDK.Objects.VirtualServer): a share of a
' server (its ParentServerId) with its own cores, memory and disk space, that can be given to a
' user, kept in the object store. Nothing here makes the account or quotas on the machine.
Namespace TCAdmin.SDK.Objects
    Public Class VirtualServer
        Inherits ObjectBase

        Public ReadOnly Property VirtualServerId As Integer
            Get
                Return Me.Id
            End Get
        End Property

        ''' <summary>The server the virtual server is part of.</summary>
        Public Property ParentServerId As Integer
            Get
                Return CInt(If(GetValue("ParentServerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ParentServerId", value)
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

        Public Property DatacenterId As Integer
            Get
                Return CInt(If(GetValue("DatacenterId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("DatacenterId", value)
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

        ''' <summary>The cores the virtual server runs on, e.g. "0,2"; empty: all.</summary>
        Public Property Affinity As String
            Get
                Return If(GetValue("Affinity"), String.Empty)
            End Get
            Set(value As String)
                SetValue("Affinity", value)
            End Set
        End Property

        ''' <summary>Services run as their game's account, without the virtual server's account and quotas.</summary>
        Public Property DisableVirtualServerUser As Boolean
            Get
                Return CBool(If(GetValue("DisableVirtualServerUser"), "False"))
            End Get
            Set(value As Boolean)
                SetValue("DisableVirtualServerUser", value)
            End Set
        End Property

        ''' <summary>Memory in MB; 0: unlimited.</summary>
        Public Property Memory As Long
            Get
                Return CLng(If(GetValue("Memory"), "0"))
            End Get
            Set(value As Long)
                SetValue("Memory", value)
            End Set
        End Property

        ''' <summary>Disk space in MB; 0: unlimited.</summary>
        Public Property DiskSpace As Long
            Get
                Return CLng(If(GetValue("DiskSpace"), "0"))
            End Get
            Set(value As Long)
                SetValue("DiskSpace", value)
            End Set
        End Property

        ''' <summary>The user the virtual server is given to; 0: none.</summary>
        Public Property OwnerId As Integer
            Get
                Return CInt(If(GetValue("OwnerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("OwnerId", value)
            End Set
        End Property

        Public Property BillingId As String
            Get
                Return GetValue("BillingId")
            End Get
            Set(value As String)
                SetValue("BillingId", value)
            End Set
        End Property

        Public Property BillingStatus As Resources.Objects.BillingStatus
            Get
                Return CType([Enum].Parse(GetType(Resources.Objects.BillingStatus), If(GetValue("BillingStatus"), "Active")), Resources.Objects.BillingStatus)
            End Get
            Set(value As Resources.Objects.BillingStatus)
                SetValue("BillingStatus", value)
            End Set
        End Property

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "Memory", "DiskSpace", "Enabled"}
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
