''' <summary>
''' Code-behind of ~/Interface/Base/CreateResellerPackage.aspx: the ResellerPackageDetails1 form makes a new reseller package.
''' </summary>
Public Class CreateResellerPackage
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ResellerPackageDetails1 As Global.Web.Base.ResellerPackageDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.ResellerPackageDetails1.NewPackageMode = True
    End Sub
End Class
