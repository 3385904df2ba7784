' Stand-in for the UI library's scheduler (Telerik.Web.UI.RadScheduler): a div that renders its
' children.
Namespace Telerik.Web.UI
    Public Class RadScheduler
        Inherits SkinnedControl
    End Class
End Namespace
