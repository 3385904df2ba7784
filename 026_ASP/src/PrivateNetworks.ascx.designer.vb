Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_privatenetworks_ascx
    Inherits Global.Web.Base.PrivateNetworks1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/PrivateNetworks.ascx"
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
    Private Function __BuildControlGridPrivateNetworks() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim grid As New Global.ASP.interface_base_usercontrols_grid_grid_ascx()
        GridPrivateNetworks = grid
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridPrivateNetworks"
        grid.DataSourceClass = "TCAdmin.SDK.Objects.PrivateNetwork"
        grid.CanAddNew = True
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_privatenetworks_ascx)
        Dim grid As Global.ASP.interface_base_usercontrols_grid_grid_ascx = __BuildControlGridPrivateNetworks()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(grid)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub

End Class
End Namespace
