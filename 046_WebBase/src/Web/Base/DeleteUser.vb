''' <summary>
''' Code-behind of the delete user page (~/Interface/Base/DeleteUser.aspx?userid=): the UserDelete1
''' confirmation.
''' </summary>
Public Class DeleteUser
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserDelete1 As Global.Web.Base.UserDelete
End Class
