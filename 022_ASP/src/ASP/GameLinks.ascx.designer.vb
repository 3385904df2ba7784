Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gamelinks_ascx
    Inherits Global.Web.GameHosting.GameLinks1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameLinks.ascx"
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

    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridGameLinks() As interface_base_usercontrols_grid_grid_ascx
        Dim grid As New interface_base_usercontrols_grid_grid_ascx()
        Me.GridGameLinks = grid
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridGameLinks"
        grid.CanAddNew = True
        grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
        grid.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.GameLink"
        grid.OnRowClickUrl = "~/Interface/GameHosting/EditGameLink.aspx?gameid={0}&linkid={1}"
        grid.AddNewUrl = "~/Interface/GameHosting/CreateGameLink.aspx?gameid=$[gameid]"
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamelinks_ascx)
        Dim grid As interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridGameLinks()
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(grid)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
