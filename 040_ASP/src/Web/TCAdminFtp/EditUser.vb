Namespace Web.TCAdminFtp
    ''' <summary>
    ''' Code-behind of a user's FTP details (~/Interface/TCAdminFtp/EditUser.aspx?userid=): that user's
    ''' FTP account in the UserDetails1 form.
    ''' </summary>
    Public Class EditUser
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents UserDetails1 As Global.Web.TCAdminFtp.UserDetails
    End Class
End Namespace
