Option Strict On
Option Explicit On


Namespace ASP

Partial Public Class interface_gamehosting_usercontrols_gameupdates_ascx

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridGameUpdates() As interface_base_usercontrols_grid_grid_ascx
        Dim grid As New interface_base_usercontrols_grid_grid_ascx()
        GridGameUpdates = DirectCast(grid, Global.Web.Base.Grid)
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridGameUpdates"
        grid.CanAddNew = True
        grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
        grid.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.GameUpdate"
        grid.OnRowClickUrl = "~/Interface/GameHosting/EditGameUpdate.aspx?gameid={0}&updateid={1}"
        grid.AddNewUrl = "~/Interface/GameHosting/CreateGameUpdate.aspx?gameid=$[gameid]"
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gameupdates_ascx)
        Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridGameUpdates()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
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
