' Stand-in for the SDK's panel (TCAdmin.SDK.Web.UI.Panel): a panel that may be marked as the
' container of a page's header.
Namespace TCAdmin.SDK.Web.UI
    Public Class Panel
        Inherits System.Web.UI.WebControls.Panel

        Public Property IsHeaderContainer As Boolean
    End Class
End Namespace
