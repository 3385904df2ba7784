''' <summary>
''' Code-behind of the create sub user page (~/Interface/Base/CreateSubUser.aspx): the UserDetails1
''' form, in new user and sub user mode.
''' </summary>
Public Class CreateSubUser
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserDetails1 As Global.Web.Base.UserDetails
End Class
