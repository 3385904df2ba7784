' Stand-in for the UI library's common control base: a div that renders its children, with the
' name of its style skin (the skins the theme names come from the theme's own stylesheets).
Imports System.Web.UI

Namespace Telerik.Web.UI
    Public MustInherit Class SkinnedControl
        Inherits System.Web.UI.WebControls.WebControl

        Protected Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property Skin As String
        Public Property EnableEmbeddedSkins As Boolean = True
    End Class
End Namespace
