''' <summary>
''' Code-behind of ~/Interface/Base/Logout.aspx: signs the user out. A sign-in the browser made itself
''' (Windows or basic authentication) ends only when the browser closes, which the failure notice
''' says. A custom theme with a log out address sends the user there.
''' </summary>
Public Class Logout
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents DivLogOutSuccess As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents DivLogOutFailure As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Label1 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents HyperLink1 As TCAdmin.SDK.Web.UI.HyperLink

    Protected Overrides ReadOnly Property RequiresLogin As Boolean
        Get
            Return False
        End Get
    End Property

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        TCAdmin.SDK.Web.Session.Logout()
        Dim theme As TCAdmin.Web.Theme = TCAdmin.SDK.Web.Theme.GetSelectedCustomTheme()
        If theme IsNot Nothing AndAlso Not String.IsNullOrEmpty(theme.LogOutUrl) Then Me.Response.Redirect(theme.LogOutUrl, True)
        Dim signedInByBrowser As Boolean = Me.Context.User IsNot Nothing AndAlso Me.Context.User.Identity.IsAuthenticated
        Me.DivLogOutSuccess.Visible = Not signedInByBrowser
        Me.DivLogOutFailure.Visible = signedInByBrowser
    End Sub
End Class
