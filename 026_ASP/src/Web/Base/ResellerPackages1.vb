Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the reseller packages list (~/Interface/Base/UserControls/ResellerPackages.ascx):
    ''' the packages of the system; New goes to the create page, a row to the package's edit page.
    ''' </summary>
    Public Class ResellerPackages1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridPackages As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.GridPackages.AddNewUrl = "~/Interface/Base/CreateResellerPackage.aspx"
        End Sub
    End Class
End Namespace
