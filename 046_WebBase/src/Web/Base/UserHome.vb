''' <summary>
''' Code-behind of the user home page (~/Interface/Base/UserHome.aspx): hosts the UserInformation1
''' control, which shows the user of ?userid= (else the signed-in user).
''' </summary>
Public Class UserHome
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserInformation1 As Global.Web.Base.UserInformation
End Class
