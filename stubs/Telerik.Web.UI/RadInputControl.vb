' Stand-in for the UI library's input control base (Telerik.Web.UI.RadInputControl): a text box.
Namespace Telerik.Web.UI
    Public Class RadInputControl
        Inherits System.Web.UI.WebControls.TextBox
    End Class
End Namespace
