Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the page icons (~/Interface/Base/UserControls/PageIcons.ascx) that the main
    ''' master shows under the page: one tool bar button, a link, for each page of the site map that
    ''' the current page leads to and that the signed-in user's role opens.
    ''' </summary>
    Public Class PageIcons
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents DivHeader As HtmlGenericControl
        Protected WithEvents LabelHeader As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadToolBarPageIcons As Telerik.Web.UI.RadToolBar
        Protected WithEvents ExtraRows As HtmlGenericControl
        Protected WithEvents DivFooter As HtmlGenericControl

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            For Each child In TCAdmin.SDK.Web.SiteMap.GetChildPages(Me.Page.AppRelativeVirtualPath, TCAdmin.SDK.Web.Session.GetCurrentUser())
                Me.RadToolBarPageIcons.Items.Add(New Telerik.Web.UI.RadToolBarButton With {.Text = child.Title, .Value = child.Url, .NavigateUrl = child.Url})
            Next
            Me.RadToolBarPageIcons.Visible = Me.RadToolBarPageIcons.Items.Count > 0
        End Sub
    End Class
End Namespace
