Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the grid column control SlowBind
    ''' (~/Interface/Base/UserControls/Grid/GridColumns/SlowBind.ascx): a cell whose content the
    ''' browser fetches after the page has loaded, from the web method of its panel.
    ''' </summary>
    Public Class SlowBind
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents XmlHttpPanelDynamicContent1 As Telerik.Web.UI.RadXmlHttpPanel
    End Class
End Namespace
