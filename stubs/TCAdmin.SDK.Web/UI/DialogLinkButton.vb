' Stand-in for the SDK's link button that opens a dialog (TCAdmin.SDK.Web.UI.DialogLinkButton): a
' link button (with UseCustomOnClick, its OnClientClick opens the dialog).
Namespace TCAdmin.SDK.Web.UI
    Public Class DialogLinkButton
        Inherits LinkButton

        Public Property UseCustomOnClick As Boolean
        ''' <summary>The browser-side dialog it opens.</summary>
        Public Property DialogName As String
    End Class
End Namespace
