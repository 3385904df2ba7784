''' <summary>
''' Code-behind of the users page (~/Interface/Base/Users.aspx): the Users1 control lists the users.
''' </summary>
Public Class Users
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Users1 As Global.Web.Base.Users1
End Class
