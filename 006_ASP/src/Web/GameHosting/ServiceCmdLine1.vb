Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's command lines (~/Interface/GameHosting/UserControls/ServiceCmdLine.ascx):
    ''' the predefined and the custom command lines of the service of ?serviceid= in two grids. The
    ''' command line parameter classes the grids list are not in the store yet: the grids stay empty.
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

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub
    End Class
End Namespace
