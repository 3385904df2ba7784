''' <summary>
''' Code-behind of ~/Interface/Base/UserPackages.aspx: the UserPackages1 list of the packages of the user of ?userid=.
''' </summary>
Public Class UserPackages
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserPackages1 As Global.Web.Base.UserPackages1
End Class
