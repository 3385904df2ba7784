Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user summary (~/Interface/Base/UserControls/UserSummary.ascx): table rows
    ''' that count the selected user's sub users and, for an administrator, its sub administrators;
    ''' [ View ] lists them, each with a link to its page.
    ''' </summary>
    Public Class UserSummary
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelUserCount As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserCountDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonViewUsers As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TableUserList As HtmlTable
        Protected WithEvents TRUserCount As HtmlTableRow
        Protected WithEvents LabelSubAdminCount As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSubAdminCountDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonViewSubAdmins As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TableSubAdminList As HtmlTable
        Protected WithEvents TRSubAdminCount As HtmlTableRow

        Private _users As List(Of User)
        Private _subAdmins As List(Of User)

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = UserSelection.GetSelectedUser()
            If user Is Nothing Then
                Me.Visible = False
                Return
            End If
            Dim children As List(Of User) = user.GetChildren()
            _subAdmins = children.FindAll(Function(u) u.UserType = UserType.SubAdmin)
            _users = children.FindAll(Function(u) u.UserType <> UserType.SubAdmin)
            Me.LabelUserCountDisplay.Text = _users.Count.ToString()
            Me.LabelSubAdminCountDisplay.Text = _subAdmins.Count.ToString()
            Me.LinkButtonViewUsers.Visible = _users.Count > 0
            Me.LinkButtonViewSubAdmins.Visible = _subAdmins.Count > 0
            Me.TRSubAdminCount.Visible = user.UserType = UserType.Admin
        End Sub

        Private Sub LinkButtonViewUsers_Click(sender As Object, e As EventArgs) Handles LinkButtonViewUsers.Click
            ListUsers(Me.TableUserList, _users)
        End Sub

        Private Sub LinkButtonViewSubAdmins_Click(sender As Object, e As EventArgs) Handles LinkButtonViewSubAdmins.Click
            ListUsers(Me.TableSubAdminList, _subAdmins)
        End Sub

        ''' <summary>Puts one row per user, a link to its page, in place of the [ View ] row.</summary>
        Private Shared Sub ListUsers(table As HtmlTable, users As List(Of User))
            table.Rows.Clear()
            For Each user As User In users
                Dim cell As New HtmlTableCell()
                cell.Controls.Add(New TCAdmin.SDK.Web.UI.HyperLink With {.Text = user.UserName,
                    .NavigateUrl = If(user.IsSubUser, "~/Interface/Base/EditSubUser.aspx?userid=", "~/Interface/Base/UserHome.aspx?userid=") & user.Id})
                Dim row As New HtmlTableRow()
                row.Cells.Add(cell)
                table.Rows.Add(row)
            Next
        End Sub
    End Class
End Namespace
