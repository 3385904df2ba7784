Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's command lines (~/Interface/GameHosting/UserControls/ServiceCmdLine.ascx):
    ''' the predefined command lines of the service's game and the service's custom command lines in
    ''' two grids, each row edited in its grid's edit form (ServiceCmdLineParameters,
    ''' ServiceCmdLineParametersCustom), which makes that command line the service's.
    ''' </summary>
    Public Class ServiceCmdLine1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabPredefCmdLines As Telerik.Web.UI.RadTab
        Protected WithEvents TabCustomCmdLines As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripCmdLines As Telerik.Web.UI.RadTabStrip
        Protected WithEvents GridPredefCmdLines As Web.Base.Grid
        Protected WithEvents PageViewPredefCmdLines As Telerik.Web.UI.RadPageView
        Protected WithEvents GridCustomCmdLines As Web.Base.Grid
        Protected WithEvents PageViewCustomCmdLines As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageCmdLines As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Hides the control when ?serviceid= names no service of a game; else sets the grids on its command lines.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
            If Not Me.PanelContainer.Visible Then Return
            ShowCommandLines(Me.GridPredefCmdLines, GetType(PredefinedCommandLine), "ServiceCmdLineParameters", Function(o) DirectCast(o, PredefinedCommandLine).GameId = service.GameId)
            ShowCommandLines(Me.GridCustomCmdLines, GetType(ServiceCommandLine), "ServiceCmdLineParametersCustom", Function(o) DirectCast(o, ServiceCommandLine).ServiceId = service.Id)
        End Sub

        Private Shared Sub ShowCommandLines(grid As Web.Base.Grid, lineType As Type, editForm As String, filter As Predicate(Of TCAdmin.SDK.Objects.ObjectBase))
            grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            grid.DataSourceClass = lineType.FullName
            grid.Filter = filter
            grid.Grid.MasterTableView.EditFormSettings.UserControlName = "~/Interface/GameHosting/UserControls/" & editForm & ".ascx"
        End Sub
    End Class
End Namespace
