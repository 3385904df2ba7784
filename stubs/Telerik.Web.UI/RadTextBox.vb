' Stand-in for the UI library's text box (Telerik.Web.UI.RadTextBox): a plain text box.
Namespace Telerik.Web.UI
    Public Class RadTextBox
        Inherits RadInputControl
    End Class
End Namespace
