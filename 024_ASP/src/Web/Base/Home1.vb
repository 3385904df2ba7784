Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the home control (~/Interface/Base/UserControls/Home.ascx): a panel holding the
    ''' widget container of the home page.
    ''' </summary>
    Public Class Home1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents DivDetail As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents WidgetContainerHome As Global.WidgetContainer
    End Class
End Namespace
