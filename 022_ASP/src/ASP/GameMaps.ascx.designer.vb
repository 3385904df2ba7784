Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gamemaps_ascx
    Inherits Global.Web.GameHosting.GameMaps1

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameMaps.ascx"
        If Not __initialized Then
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
    Private Function __BuildControlGridGameMaps() As interface_base_usercontrols_grid_grid_ascx
        Dim grid As New interface_base_usercontrols_grid_grid_ascx()
        Me.GridGameMaps = grid
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridGameMaps"
        grid.CanAddNew = True
        grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
        grid.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.GameMapPack"
        grid.OnRowClickUrl = "~/Interface/GameHosting/EditGameMap.aspx?gameid={0}&mpackid={1}"
        grid.AddNewUrl = "~/Interface/GameHosting/CreateGameMap.aspx?gameid=$[gameid]"
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamemaps_ascx)
        Dim grid As interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridGameMaps()
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(grid)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
