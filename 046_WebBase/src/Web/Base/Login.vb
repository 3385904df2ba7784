''' <summary>
''' Code-behind of the login page (~/Interface/Base/Login.aspx, on Login.master): a visitor opens it
''' before signing in; the Login1 control it hosts does the work.
''' </summary>
Public Class Login
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Login1 As Global.Web.Base.Login1

    Protected Overrides ReadOnly Property RequiresLogin As Boolean
        Get
            Return False
        End Get
    End Property
End Class
