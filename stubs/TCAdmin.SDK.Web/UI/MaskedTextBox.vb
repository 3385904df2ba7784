' Stand-in for the SDK's masked text box (TCAdmin.SDK.Web.UI.MaskedTextBox): a text box.
Namespace TCAdmin.SDK.Web.UI
    Public Class MaskedTextBox
        Inherits System.Web.UI.WebControls.TextBox

        ''' <summary>Whether the mask is hidden while the box has no focus (a browser-side setting).</summary>
        Public Property HideOnBlur As Boolean
    End Class
End Namespace
