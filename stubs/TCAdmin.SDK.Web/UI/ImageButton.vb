' Stand-in for the SDK's image button (TCAdmin.SDK.Web.UI.ImageButton).
Namespace TCAdmin.SDK.Web.UI
    Public Class ImageButton
        Inherits System.Web.UI.WebControls.ImageButton

        ''' <summary>Whether the button is offered in the demonstration mode; unused here.</summary>
        Public Property AvailableInDemoMode As Boolean = True
    End Class
End Namespace
