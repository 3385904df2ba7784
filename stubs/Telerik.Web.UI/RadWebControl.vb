' Stand-in for the UI library's base of its web controls (Telerik.Web.UI.RadWebControl): a web
' control drawn as the tag given; the multi-page is one.
Namespace Telerik.Web.UI
    Public MustInherit Class RadWebControl
        Inherits System.Web.UI.WebControls.WebControl

        Protected Sub New(tag As System.Web.UI.HtmlTextWriterTag)
            MyBase.New(tag)
        End Sub
    End Class
End Namespace
