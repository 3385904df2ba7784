''' <summary>
''' Code-behind of ~/Interface/Base/ResellerPackages.aspx: the reseller packages, in the ResellerPackages1 list.
''' </summary>
Public Class ResellerPackages
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ResellerPackages1 As Global.Web.Base.ResellerPackages1
End Class
