''' <summary>
''' Code-behind of ~/Interface/Base/Default.aspx, the blank start page of the interface: it sends
''' the signed-in user on to the home page.
''' </summary>
Public Class _Default1
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Me.Response.Redirect(TCAdmin.SDK.Web.Session.HomeUrl, True)
    End Sub
End Class
