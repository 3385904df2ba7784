' Stand-in for the SDK's grid (TCAdmin.SDK.Web.UI.RadGrid): the UI library's grid.
Namespace TCAdmin.SDK.Web.UI
    Public Class RadGrid
        Inherits Telerik.Web.UI.RadGrid
    End Class
End Namespace
