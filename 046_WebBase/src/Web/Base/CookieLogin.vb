''' <summary>
''' Code-behind of ~/Interface/Base/CookieLogin.aspx: signs in the user of the remember-me cookie and
''' goes on to the ReturnUrl (else home); without a valid cookie, back to the login page.
''' </summary>
Public Class CookieLogin
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    Protected Overrides ReadOnly Property RequiresLogin As Boolean
        Get
            Return False
        End Get
    End Property

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        If TCAdmin.SDK.Web.Session.LoginFromCookie() IsNot Nothing Then
            Me.Response.Redirect(TCAdmin.SDK.Web.Session.GetReturnUrl(), True)
        End If
        Me.Response.Redirect(LoginUrl & Me.Request.Url.Query, True)
    End Sub
End Class
