''' <summary>
''' Code-behind of the change password page (~/Interface/Base/ChangePassword.aspx): hosts the
''' ChangePassword1 control (declared in changepassword.aspx.designer.vb), which does the work.
''' </summary>
Partial Public Class ChangePassword
    Inherits TCAdmin.SDK.Web.UI.Page
End Class
