Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a mod's install settings (~/Interface/GameHosting/UserControls/InstallMod.ascx):
    ''' whether the mod of the service of ?serviceid= is installed with its default values or through
    ''' the configuration editor. Installing it in the service's folder is the monitor's work (not here yet).
    ''' </summary>
    Public Class InstallMod1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabConfig As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripModInstall As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelModInstallUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRModInstallUsing As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderModInstallSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageModInstall As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub
    End Class
End Namespace
