Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the edit sub user page (~/Interface/Base/EditSubUser.aspx?userid=): the
    ''' UserDetails1 form, in sub user mode.
    ''' </summary>
    Public Class EditSubUser
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents UserDetails1 As Global.Web.Base.UserDetails
    End Class
End Namespace
