' Stand-in for the SDK's AJAX panel (TCAdmin.SDK.Web.UI.AjaxPanel): a panel; its content is sent
' back with the whole page, so the client events name script functions only.
Namespace TCAdmin.SDK.Web.UI
    Public Class AjaxPanel
        Inherits System.Web.UI.WebControls.Panel

        Public ReadOnly Property ClientEvents As New Telerik.Web.UI.AjaxClientEvents()
    End Class
End Namespace
