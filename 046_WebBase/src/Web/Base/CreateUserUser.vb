''' <summary>
''' Code-behind of the page that creates a user of a reseller
''' (~/Interface/Base/CreateUserUser.aspx?userid=): the UserDetails1 form, in new user mode.
''' </summary>
Public Class CreateUserUser
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserDetails1 As Global.Web.Base.UserDetails
End Class
