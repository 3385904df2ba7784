Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the sub users list (~/Interface/Base/UserControls/SubUsers.ascx): the sub users
    ''' of the user of ?userid=, else of the signed-in user; New creates one for that same user.
    ''' </summary>
    Public Class SubUsers1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridUsers As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim owner As User = UserSelection.GetSelectedUser()
            Dim ownerId As Integer = If(owner Is Nothing, -1, owner.Id)
            Me.GridUsers.Filter = Function(o) DirectCast(o, User).IsSubUser AndAlso DirectCast(o, User).OwnerId = ownerId
            Me.GridUsers.CanAddNew = owner IsNot Nothing
            If Not String.IsNullOrEmpty(Me.Request.QueryString("userid")) Then Me.GridUsers.AddNewUrl &= "?userid=$[userid]"
        End Sub
    End Class
End Namespace
