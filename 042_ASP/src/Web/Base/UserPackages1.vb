Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user packages list (~/Interface/Base/UserControls/UserPackages.ascx): the
    ''' packages of the user of ?userid= (else of the signed-in user); New gives the user a package, a
    ''' row opens the package's home. A user the signed-in user doesn't manage shows no list.
    ''' </summary>
    Public Class UserPackages1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridUserPackages As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = UserSelection.GetSelectedUser()
            If user Is Nothing Then
                Me.GridUserPackages.Visible = False
                Return
            End If
            Dim userId As Integer = user.Id
            Me.GridUserPackages.Filter = Function(o) DirectCast(o, UserPackage).UserId = userId
            Me.GridUserPackages.AddNewUrl = "~/Interface/Base/CreateUserPackage.aspx?userid=" & userId
            Me.GridUserPackages.OnRowClickUrl = "~/Interface/Base/UserPackageHome.aspx?userpackageid={0}"
        End Sub
    End Class
End Namespace
