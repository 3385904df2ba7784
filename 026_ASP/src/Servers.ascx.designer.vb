Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_servers_ascx
    Inherits Global.Web.Base.Servers1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Servers.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridServers() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim grid As New Global.ASP.interface_base_usercontrols_grid_grid_ascx()
        GridServers = grid
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridServers"
        grid.DataSourceClass = "TCAdmin.SDK.Objects.Server"
        grid.CanAddNew = True
        grid.OnRowClickUrl = "~/Interface/Base/EditServer.aspx?serverid={0}"
        grid.AddNewUrl = "~/Interface/Base/CreateServer.aspx"
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_servers_ascx)
        Dim grid As Global.ASP.interface_base_usercontrols_grid_grid_ascx = __BuildControlGridServers()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(grid)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
