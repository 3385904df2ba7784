''' <summary>
''' Code-behind of ~/Interface/Base/CreateUserPackage.aspx: the UserPackageDetails1 form gives a package to the user of ?userid=.
''' </summary>
Public Class CreateUserPackage
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents UserPackageDetails1 As Global.Web.Base.UserPackageDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.UserPackageDetails1.NewUserPackageMode = True
    End Sub
End Class
