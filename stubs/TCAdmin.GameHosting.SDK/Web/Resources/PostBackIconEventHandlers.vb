' Stand-in for the SDK's page icon handlers (TCAdmin.GameHosting.SDK.Web.Resources.PostBackIconEventHandlers):
' only the custom script handler's confirmation text, which the service actions' custom action links ask with.
Namespace TCAdmin.GameHosting.SDK.Web.Resources.PostBackIconEventHandlers
    Public Class CustomScriptHandler
        Public Const Message_Confirm As String = "Are you sure you want to run this script?"
    End Class
End Namespace
