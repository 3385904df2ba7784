Namespace Web.Base
    ''' <summary>
    ''' Code-behind of ~/Interface/Base/UserRoles.aspx: the own roles of the user of ?userid=, in the
    ''' Roles1 list.
    ''' </summary>
    Public Class UserRoles
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents Roles1 As Global.Web.Base.Roles1
    End Class
End Namespace
