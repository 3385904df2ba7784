Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a script's run on a service (~/Interface/GameHosting/UserControls/ServiceExecuteScript.ascx):
    ''' the form (FormViewer1) of what the script asks before it runs on the service of ?serviceid=.
    ''' Running it is the monitor's work (not here yet).
    ''' </summary>
    Public Class ServiceExecuteScript
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents FormViewer1 As Web.Base.FormViewer
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageExecuteScript As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub
    End Class
End Namespace
