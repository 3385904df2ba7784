''' <summary>
''' Code-behind of ~/Interface/Base/UserPackageHome.aspx: the UserPackageInformation1 home of the user package of ?userpackageid=.
''' </summary>
Public Class UserPackageHome
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserPackageInformation1 As Global.Web.Base.UserPackageInformation
End Class
