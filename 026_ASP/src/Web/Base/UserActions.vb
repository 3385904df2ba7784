Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Objects
Imports UserStatus = TCAdmin.SDK.Resources.Objects.UserStatus

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the user actions (~/Interface/Base/UserControls/UserActions.ascx), table rows
    ''' for the selected user: send it a mail template, suspend or enable the user alone or with its
    ''' sub users (no module here keeps services), and the link to delete it. Two-step verification is
    ''' not kept here, so its row is hidden.
    ''' </summary>
    Public Class UserActions
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelSendEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListEmailTemplates As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LinkButtonSendEmail As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LinkButtonSuspendUser As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSuspendDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserSuspendUser As HtmlTableRow
        Protected WithEvents TRBelowUserSuspendUser As HtmlTableRow
        Protected WithEvents LinkButtonSuspendAll As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelSuspendAllDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserSuspendAll As HtmlTableRow
        Protected WithEvents TRBelowUserSuspendAll As HtmlTableRow
        Protected WithEvents PlaceHolderActive As System.Web.UI.WebControls.PlaceHolder
        Protected WithEvents LinkButtonEnableUser As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelEnableDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserEnableUser As HtmlTableRow
        Protected WithEvents TRBelowUserEnableUser As HtmlTableRow
        Protected WithEvents LinkButtonEnableAll As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelEnableAllDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserEnableAll As HtmlTableRow
        Protected WithEvents TRBelowUserEnableAll As HtmlTableRow
        Protected WithEvents PlaceHolderInactive As System.Web.UI.WebControls.PlaceHolder
        Protected WithEvents LinkButtonDisableTwoStep As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelDisableTwoStep As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRDisableTwoStep As HtmlTableRow
        Protected WithEvents TRBelowDisableTwoStep As HtmlTableRow
        Protected WithEvents HyperLinkDelete As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelDeleteDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelDeleteDescription2 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRUserDelete As HtmlTableRow
        Protected WithEvents TRBelowUserDelete As HtmlTableRow
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

        Private _user As User

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _user = UserSelection.GetSelectedUser()
            If _user Is Nothing Then
                Me.Visible = False
            ElseIf Not Me.IsPostBack Then
                Me.DropDownListEmailTemplates.DataSource = ObjectBase.GetList(Of CustomMailTemplate)().FindAll(Function(t) t.Enabled)
                Me.DropDownListEmailTemplates.DataBind()
            End If
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _user Is Nothing Then Return
            ' The send row shows when there is a template to send.
            Me.LabelSendEmail.Visible = Me.DropDownListEmailTemplates.Items.Count > 0
            Me.DropDownListEmailTemplates.Visible = Me.LabelSendEmail.Visible
            Me.LinkButtonSendEmail.Visible = Me.LabelSendEmail.Visible
            Me.TRDisableTwoStep.Visible = False
            Me.TRBelowDisableTwoStep.Visible = False
            Me.PlaceHolderActive.Visible = _user.Status = UserStatus.Active
            Me.PlaceHolderInactive.Visible = _user.Status <> UserStatus.Active
            Me.HyperLinkDelete.NavigateUrl = Me.HyperLinkDelete.NavigateUrl.Replace("$[SelectedUser.UserId]", _user.Id.ToString())
            Dim hasChildren As Boolean = _user.GetChildren().Count > 0
            Me.LabelDeleteDescription.Visible = hasChildren
            Me.LabelDeleteDescription2.Visible = Not hasChildren
        End Sub

        Private Sub LinkButtonSendEmail_Click(sender As Object, e As EventArgs) Handles LinkButtonSendEmail.Click
            Dim id As Integer
            Integer.TryParse(Me.DropDownListEmailTemplates.SelectedValue, id)
            Dim template As CustomMailTemplate = ObjectBase.GetById(Of CustomMailTemplate)(id)
            If _user Is Nothing OrElse template Is Nothing Then Return
            Try
                If template.Send(_user) Then Me.Message1.ShowInformation("The e-mail has been sent.")
            Catch ex As Exception
                Me.Message1.ShowError("The e-mail could not be sent: " & ex.Message)
            End Try
        End Sub

        Private Sub LinkButtonSuspendUser_Click(sender As Object, e As EventArgs) Handles LinkButtonSuspendUser.Click
            SetStatus(UserStatus.Suspended, False)
            Me.Message1.ShowInformation("The user has been suspended.")
        End Sub

        Private Sub LinkButtonSuspendAll_Click(sender As Object, e As EventArgs) Handles LinkButtonSuspendAll.Click
            SetStatus(UserStatus.Suspended, True)
            Me.Message1.ShowInformation("The user and its sub users have been suspended.")
        End Sub

        Private Sub LinkButtonEnableUser_Click(sender As Object, e As EventArgs) Handles LinkButtonEnableUser.Click
            SetStatus(UserStatus.Active, False)
            Me.Message1.ShowInformation("The user has been enabled.")
        End Sub

        Private Sub LinkButtonEnableAll_Click(sender As Object, e As EventArgs) Handles LinkButtonEnableAll.Click
            SetStatus(UserStatus.Active, True)
            Me.Message1.ShowInformation("The user and its sub users have been enabled.")
        End Sub

        ''' <summary>Sets the status of the user and, with all, of its sub users and theirs.</summary>
        Private Sub SetStatus(status As UserStatus, all As Boolean)
            If _user Is Nothing Then Return
            Dim users As New List(Of User) From {_user}
            Dim i As Integer = 0
            Do While all AndAlso i < users.Count
                users.AddRange(users(i).GetChildren())
                i += 1
            Loop
            For Each user As User In users
                user.Status = status
                user.Save()
            Next
        End Sub
    End Class
End Namespace
