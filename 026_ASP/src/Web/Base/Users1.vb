Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the users list (~/Interface/Base/UserControls/Users.ascx): the users of the
    ''' user of ?userid= (a reseller's users), else every user the signed-in user manages (for a user
    ''' that is not an administrator, its own users); sub users are listed on their own pages. A row
    ''' leads to the user's home page; New creates a user there.
    ''' </summary>
    Public Class Users1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridUsers As Global.Web.Base.Grid

        ' Set by a parent that shows the list inside its own form (the role form's members): passed on to the grid.
        Public Property CanAddNew As Boolean = True
        Public Property EnableGridSettings As Boolean = True
        Public Property AlwaysShowMessage As Boolean = True

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim owner As User = If(String.IsNullOrEmpty(Me.Request.QueryString("userid")) AndAlso UserSelection.IsAdministrator(current), Nothing, UserSelection.GetSelectedUser())
            If owner Is Nothing AndAlso Not String.IsNullOrEmpty(Me.Request.QueryString("userid")) Then
                Me.GridUsers.Filter = Function(o) False
            ElseIf owner Is Nothing Then
                Me.GridUsers.Filter = Function(o) Not DirectCast(o, User).IsSubUser AndAlso UserSelection.CanManage(current, DirectCast(o, User))
            Else
                Me.GridUsers.Filter = Function(o) DirectCast(o, User).OwnerId = owner.Id AndAlso Not DirectCast(o, User).IsSubUser
            End If
            Me.GridUsers.OnRowClickUrl = "~/Interface/Base/UserHome.aspx?userid={0}"
            Me.GridUsers.CanAddNew = Me.CanAddNew
            Me.GridUsers.EnableGridSettings = Me.EnableGridSettings
            Me.GridUsers.AlwaysShowMessage = Me.AlwaysShowMessage
            Me.GridUsers.AddNewUrl = If(owner Is Nothing, "~/Interface/Base/CreateUser.aspx", "~/Interface/Base/CreateUserUser.aspx?userid=" & owner.Id)
        End Sub
    End Class
End Namespace
