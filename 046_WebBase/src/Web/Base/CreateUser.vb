''' <summary>
''' Code-behind of the create user page (~/Interface/Base/CreateUser.aspx): the UserDetails1 form,
''' in new user mode.
''' </summary>
Public Class CreateUser
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserDetails1 As Global.Web.Base.UserDetails
End Class
