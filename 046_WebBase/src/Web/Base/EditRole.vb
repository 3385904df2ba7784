''' <summary>
''' Code-behind of ~/Interface/Base/EditRole.aspx: the RoleDetails1 form edits the role of the system of ?roleid=.
''' </summary>
Public Class EditRole
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents RoleDetails1 As Global.Web.Base.RoleDetails
End Class
