Namespace Web.TCAdminFtp
    ''' <summary>
    ''' Code-behind of my FTP details (~/Interface/TCAdminFtp/EditMyDetails.aspx): the signed-in user's
    ''' FTP account in the UserDetails1 form.
    ''' </summary>
    Public Class EditMyDetails
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents UserDetails1 As Global.Web.TCAdminFtp.UserDetails

        Protected Overrides Sub OnLoad(e As EventArgs)
            Me.UserDetails1.UserId = TCAdmin.SDK.Web.Session.GetCurrentUser().UserId
            MyBase.OnLoad(e)
        End Sub
    End Class
End Namespace
