' Stand-in for the SDK's page icon handlers (TCAdmin.GameHosting.SDK.Web.Resources.PostBackIconEventHandlers):
' only the custom script handler's confirmation text, which the service actions' custom action links
' ask with, in the request's language (Translate Other).
Namespace TCAdmin.GameHosting.SDK.Web.Resources.PostBackIconEventHandlers
    Public Class CustomScriptHandler
        Public Shared ReadOnly Property Message_Confirm As String
            Get
                Return TCAdmin.SDK.Web.Translations.GetResourceString(GetType(CustomScriptHandler), "Message_Confirm", "Are you sure you want to run this script?")
            End Get
        End Property
    End Class
End Namespace
