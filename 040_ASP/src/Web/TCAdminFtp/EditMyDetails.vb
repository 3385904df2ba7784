Namespace Web.TCAdminFtp
    ''' <summary>
    ''' Code-behind of my FTP details (~/Interface/TCAdminFtp/EditMyDetails.aspx): the signed-in user's
    ''' FTP account in the UserDetails1 form.
    ''' </summary>
    Public Class EditMyDetails
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents UserDetails1 As Global.Web.TCAdminFtp.UserDetails
    End Class
End Namespace
