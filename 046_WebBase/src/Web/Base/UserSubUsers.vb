''' <summary>
''' Code-behind of a user's sub users page (~/Interface/Base/UserSubUsers.aspx?userid=): the
''' SubUsers1 control lists the sub users of that user.
''' </summary>
Public Class UserSubUsers
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents SubUsers1 As Global.Web.Base.SubUsers1
End Class
