' Stand-in for the SDK's link button (TCAdmin.SDK.Web.UI.LinkButton): with a ConfirmMessage, the
' browser asks before it posts back.
Namespace TCAdmin.SDK.Web.UI
    Public Class LinkButton
        Inherits System.Web.UI.WebControls.LinkButton

        Public Property ConfirmMessage As String
        ''' <summary>Whether the browser-side library disables the button while the page posts back; unused here.</summary>
        Public Property DisableOnSubmit As Boolean
        ''' <summary>Whether the button is offered in the demonstration mode; unused here.</summary>
        Public Property AvailableInDemoMode As Boolean = True

        Protected Overrides Sub AddAttributesToRender(writer As System.Web.UI.HtmlTextWriter)
            If Not String.IsNullOrEmpty(Me.ConfirmMessage) Then Me.OnClientClick = "if(!confirm(" & System.Web.HttpUtility.JavaScriptStringEncode(Me.ConfirmMessage, True) & "))return false;"
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class
End Namespace
