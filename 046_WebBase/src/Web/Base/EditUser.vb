''' <summary>
''' Code-behind of the edit user page (~/Interface/Base/EditUser.aspx?userid=): the UserDetails1
''' form.
''' </summary>
Public Class EditUser
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserDetails1 As Global.Web.Base.UserDetails
End Class
