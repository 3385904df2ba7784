''' <summary>
''' Code-behind of the sub users page (~/Interface/Base/SubUsers.aspx): the SubUsers1 control lists
''' the signed-in user's sub users.
''' </summary>
Public Class SubUsers
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents SubUsers1 As Global.Web.Base.SubUsers1
End Class
