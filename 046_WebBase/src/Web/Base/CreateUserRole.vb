''' <summary>
''' Code-behind of ~/Interface/Base/CreateUserRole.aspx: the RoleDetails1 form makes a new role of the user of ?userid=.
''' </summary>
Public Class CreateUserRole
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents RoleDetails1 As Global.Web.Base.RoleDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.RoleDetails1.NewRoleMode = True
    End Sub
End Class
