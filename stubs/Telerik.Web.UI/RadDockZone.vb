' Stand-in for the UI library's dock zone (Telerik.Web.UI.RadDockZone): a div that renders its
' children and keeps at least its minimum size.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI
    Public Class RadDockZone
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property MinHeight As Unit
        Public Property MinWidth As Unit

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Not Me.MinHeight.IsEmpty Then writer.AddStyleAttribute("min-height", Me.MinHeight.ToString())
            If Not Me.MinWidth.IsEmpty Then writer.AddStyleAttribute("min-width", Me.MinWidth.ToString())
        End Sub
    End Class
End Namespace
