Namespace Monitor.Web.Base
    ''' <summary>
    ''' Code-behind of the root page (~/Default.aspx): sends the signed-in user to the home page and
    ''' anyone else to the login page. The compiled page asks for no session, so this class does.
    ''' </summary>
    Public Class _Default
        Inherits TCAdmin.SDK.Web.UI.Page
        Implements System.Web.SessionState.IReadOnlySessionState

        Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

        Protected Overrides ReadOnly Property RequiresLogin As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If TCAdmin.SDK.Web.Session.GetCurrentUser() Is Nothing Then
                Me.Response.Redirect(LoginUrl, True)
            End If
            Me.Response.Redirect(TCAdmin.SDK.Web.Session.HomeUrl, True)
        End Sub
    End Class
End Namespace
