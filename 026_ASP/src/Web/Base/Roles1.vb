Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the roles list (~/Interface/Base/UserControls/Roles.ascx): the own roles of the
    ''' user of ?userid= (on the user roles page), else the roles of the system. New goes to NewPage
    ''' and a row to OnRowClickUrl ({0}: the role's id, {1}: its owner's); in either,
    ''' $[SelectedUser.UserId] is the owner's id.
    ''' </summary>
    Public Class Roles1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridRoles As Global.Web.Base.Grid

        Public Property NewPage As String = "~/Interface/Base/CreateRole.aspx"
        Public Property OnRowClickUrl As String = "~/Interface/Base/EditRole.aspx?roleid={0}"

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim ownerId As Integer = 0
            If Not String.IsNullOrEmpty(Me.Request.QueryString("userid")) Then
                Dim owner As User = UserSelection.GetSelectedUser()
                ownerId = If(owner Is Nothing, -1, owner.Id)
            End If
            Me.GridRoles.Filter = Function(o) DirectCast(o, Role).OwnerId = ownerId
            Me.GridRoles.CanAddNew = ownerId >= 0
            Me.GridRoles.AddNewUrl = Me.NewPage.Replace("$[SelectedUser.UserId]", ownerId.ToString())
            Me.GridRoles.OnRowClickUrl = Me.OnRowClickUrl.Replace("$[SelectedUser.UserId]", ownerId.ToString()).Replace("{1}", ownerId.ToString())
        End Sub
    End Class
End Namespace
