''' <summary>
''' Code-behind of ~/Interface/Base/Roles.aspx: the roles of the system, in the Roles1 list.
''' </summary>
Public Class Roles
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Roles1 As Global.Web.Base.Roles1
End Class
