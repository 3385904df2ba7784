''' <summary>
''' Code-behind of ~/Interface/Base/EditUserRole.aspx: the RoleDetails1 form edits the role of ?roleid= of the user of ?userid=.
''' </summary>
Public Class EditUserRole
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents RoleDetails1 As Global.Web.Base.RoleDetails
End Class
