''' <summary>
''' Code-behind of ~/Interface/Base/EditUserPackage.aspx: the UserPackageDetails1 form edits the user package of ?userpackageid=.
''' </summary>
Public Class EditUserPackage
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserPackageDetails1 As Global.Web.Base.UserPackageDetails
End Class
