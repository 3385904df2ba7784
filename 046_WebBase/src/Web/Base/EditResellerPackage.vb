''' <summary>
''' Code-behind of ~/Interface/Base/EditResellerPackage.aspx: the ResellerPackageDetails1 form edits the package of ?packageid=.
''' </summary>
Public Class EditResellerPackage
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ResellerPackageDetails1 As Global.Web.Base.ResellerPackageDetails
End Class
