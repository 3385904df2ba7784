''' <summary>
''' Code-behind of the password recovery page (~/Interface/Base/PasswordRecovery.aspx, on
''' Login.master): a visitor opens it before signing in; the PasswordRecovery1 control does the work.
''' </summary>
Public Class PasswordRecovery
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents PasswordRecovery1 As Global.Web.Base.PasswordRecovery1

    Protected Overrides ReadOnly Property RequiresLogin As Boolean
        Get
            Return False
        End Get
    End Property
End Class
