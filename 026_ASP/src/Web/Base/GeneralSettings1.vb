Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the general settings control (~/Interface/Base/UserControls/GeneralSettings.ascx):
    ''' the site map of the system settings pages, a link to each page of the site map that the
    ''' settings page leads to and that the signed-in user's role opens.
    ''' </summary>
    Public Class GeneralSettings1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents DivDetail As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents RadSiteMap1 As Telerik.Web.UI.RadSiteMap

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            For Each child In TCAdmin.SDK.Web.SiteMap.GetChildPages(Me.Page.AppRelativeVirtualPath, TCAdmin.SDK.Web.Session.GetCurrentUser())
                Me.RadSiteMap1.Nodes.Add(New Telerik.Web.UI.RadSiteMapNode(child.Title, child.Url))
            Next
        End Sub
    End Class
End Namespace
