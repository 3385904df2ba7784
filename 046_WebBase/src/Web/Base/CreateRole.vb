''' <summary>
''' Code-behind of ~/Interface/Base/CreateRole.aspx: the RoleDetails1 form makes a new role of the system.
''' </summary>
Public Class CreateRole
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents RoleDetails1 As Global.Web.Base.RoleDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.RoleDetails1.NewRoleMode = True
    End Sub
End Class
