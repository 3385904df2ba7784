Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user part of the mass e-mail form
    ''' (~/Interface/Base/UserControls/UserMassMailer.ascx): chooses the users to mail, by status and
    ''' by role, among the users (not sub users) that the signed-in user manages; a list with nothing
    ''' chosen does not narrow the choice.
    ''' </summary>
    Public Class UserMassMailer
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelUserStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxUserStatus As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents LabelUserRole As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxUserRole As TCAdmin.SDK.Web.UI.ListBox

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            ' Loaded by the form when its type is chosen, so the lists are filled on first load, not
            ' only when the page is first shown.
            If Me.ListBoxUserStatus.Items.Count > 0 Then Return
            For Each status As String In [Enum].GetNames(GetType(TCAdmin.SDK.Resources.Objects.UserStatus))
                Me.ListBoxUserStatus.Items.Add(status)
            Next
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Me.ListBoxUserRole.DataSource = UserSelection.GetRolesOf(current).FindAll(Function(r) Not r.IsSubAdminRole)
            Me.ListBoxUserRole.DataBind()
        End Sub

        ''' <summary>The users chosen.</summary>
        Public Function GetUsers() As List(Of User)
            Dim current As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            Dim statuses As New List(Of String)()
            Dim roles As New List(Of String)()
            For Each item As System.Web.UI.WebControls.ListItem In Me.ListBoxUserStatus.Items
                If item.Selected Then statuses.Add(item.Value)
            Next
            For Each item As System.Web.UI.WebControls.ListItem In Me.ListBoxUserRole.Items
                If item.Selected Then roles.Add(item.Value)
            Next
            Return ObjectBase.GetList(Of User)().FindAll(Function(u) Not u.IsSubUser AndAlso (u.UserType = UserType.User OrElse u.UserType = UserType.Reseller) _
                AndAlso u.Id <> current.Id AndAlso UserSelection.CanManage(current, u) _
                AndAlso (statuses.Count = 0 OrElse statuses.Contains(u.Status.ToString())) _
                AndAlso (roles.Count = 0 OrElse roles.Contains(u.RoleId.ToString())))
        End Function
    End Class
End Namespace
