''' <summary>
''' Code-behind of a reseller's users page (~/Interface/Base/UserUsers.aspx?userid=): the Users1
''' control lists the users of the reseller.
''' </summary>
Public Class UserUsers
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Users1 As Global.Web.Base.Users1
End Class
