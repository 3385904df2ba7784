Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the delete confirmation of a user (~/Interface/Base/UserControls/UserDelete.ascx)
    ''' for the user of ?userid=: it shows the user and the summary of its sub users (UserSummary);
    ''' Delete removes the user with its sub users and theirs (no module here keeps services), then
    ''' shows the list the user was in.
    ''' </summary>
    Public Class UserDelete
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadTabStripDeleteUser As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabUserInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelUserId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderSummary As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServices As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderServicesHeader As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents RepeaterServices As System.Web.UI.WebControls.Repeater
        Protected WithEvents PageViewDeleteUserSummary As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageDeleteUser As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _user As User

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.PlaceHolderSummary.Controls.Add(Me.LoadControl("~/Interface/Base/UserControls/UserSummary.ascx"))
            Me.TabToolBar1.ButtonSave.Visible = False
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not String.IsNullOrEmpty(Me.Request.QueryString("userid")) Then _user = UserSelection.GetSelectedUser()
            If _user Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.LabelUserIdDisplay.Text = _user.UserName
            Me.PlaceHolderServicesHeader.Visible = False
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If _user Is Nothing OrElse e.Item.Value <> "delete" Then Return
            Dim users As New List(Of User) From {_user}
            Dim i As Integer = 0
            Do While i < users.Count
                users.AddRange(users(i).GetChildren())
                i += 1
            Loop
            For Each user As User In users
                user.Delete()
            Next
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If current Is Nothing Then
                Me.Response.Redirect(TCAdmin.SDK.Web.UI.Page.LoginUrl, True)
            ElseIf _user.IsSubUser Then
                Me.Response.Redirect(If(_user.OwnerId = current.Id, "~/Interface/Base/SubUsers.aspx", "~/Interface/Base/UserSubUsers.aspx?userid=" & _user.OwnerId), True)
            ElseIf _user.OwnerId <> 0 Then
                Me.Response.Redirect("~/Interface/Base/UserUsers.aspx?userid=" & _user.OwnerId, True)
            Else
                Me.Response.Redirect("~/Interface/Base/Users.aspx", True)
            End If
        End Sub
    End Class
End Namespace
