''' <summary>
''' Code-behind of the widget container (~/Interface/Base/UserControls/WidgetContainer.ascx): the five
''' dock zones of the home widgets and the panel to add one. For now it only draws itself.
''' </summary>
Public Class WidgetContainer
    Inherits TCAdmin.SDK.Web.UI.UserControl

    Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
    Protected WithEvents RadDockLayout1 As Telerik.Web.UI.RadDockLayout
    Protected WithEvents Message2 As TCAdmin.SDK.Web.UI.Message
    Protected WithEvents RadDockZone1 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone2 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone3 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone4 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadDockZone5 As Telerik.Web.UI.RadDockZone
    Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
    Protected WithEvents PanelConfiguration As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PanelConfigContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents LabelModule As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListModule As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelWidget As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListWidget As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LinkButtonAdd As TCAdmin.SDK.Web.UI.LinkButton
    Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink
    Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
End Class
