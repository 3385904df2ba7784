' Stand-in for the SDK's text box (TCAdmin.SDK.Web.UI.TextBox).
Namespace TCAdmin.SDK.Web.UI
    Public Class TextBox
        Inherits System.Web.UI.WebControls.TextBox

        ''' <summary>The box has the focus when the page opens.</summary>
        Public Property DefaultFocus As Boolean

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Me.DefaultFocus Then Me.Page.SetFocus(Me)
        End Sub
    End Class
End Namespace
