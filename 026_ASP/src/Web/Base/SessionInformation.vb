Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the session information panel (~/Interface/Base/UserControls/SessionInformation.ascx)
    ''' that the main master shows: who is signed in, from where, the last sign-in, links to the
    ''' user's own details and a short form to change the password (current password checked, new
    ''' one entered twice).
    ''' </summary>
    Public Class SessionInformation
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxPanelSessionInfo As Telerik.Web.UI.RadAjaxPanel
        Protected WithEvents XmlHttpPanel1 As TCAdmin.SDK.Web.UI.XmlHttpPanel
        Protected WithEvents PlaceHolderSessionInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelLoggedInAs As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserid As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLoggedInFrom As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLoggedInFromIP As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLastLogin As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelLastLoginDate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderEditOwnDetailsLink As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents HyperLinkMyDetails As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PlaceHolderChangePasswordLink As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LinkButtonChangePassword As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderChangePassword As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelCurrentPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCurrentPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelNewPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxNewPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelVerifyNewPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVerifyNewPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonCancelChangePassword As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LinkButtonApplyPasswordChange As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PlaceHolderMessage As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents LinkButtonPasswordChangedOK As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LinkButtonPasswordErrorOK As TCAdmin.SDK.Web.UI.LinkButton

        ''' <summary>
        ''' Changes the user's password when the current one is right and the new one was entered
        ''' the same twice and keeps the password rules; returns the reason it was refused, or Nothing
        ''' once it is changed and saved.
        ''' </summary>
        Public Shared Function ChangeUserPassword(user As User, currentPassword As String, newPassword As String, verifyPassword As String) As String
            If Not user.CheckPassword(currentPassword) Then Return "Your current password is not valid."
            If String.IsNullOrEmpty(newPassword) Then Return "Your new password is required."
            If newPassword <> verifyPassword Then Return "Both passwords should be identical."
            Dim refusal As String = SystemSettings.GetSettings().CheckPasswordRules(newPassword, user.UserType)
            If refusal IsNot Nothing Then Return refusal
            user.SetPassword(newPassword)
            user.Save()
            Return Nothing
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim user As User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If user Is Nothing Then
                Me.Visible = False
                Return
            End If
            Me.LabelUserid.Text = user.UserName
            Me.LabelLoggedInFromIP.Text = Me.Request.UserHostAddress
            Dim previous As Date = TCAdmin.SDK.Web.Session.GetPreviousLogin()
            If previous <> Date.MinValue Then Me.LabelLastLoginDate.Text = previous.ToLocalTime().ToString()
            Me.PlaceHolderEditOwnDetailsLink.Visible = True
            Me.PlaceHolderChangePasswordLink.Visible = True
        End Sub

        Protected Sub ProcessPasswordLinkCommand(sender As Object, e As EventArgs)
            Dim command As String = CType(sender, System.Web.UI.WebControls.LinkButton).CommandName
            Dim errorText As String = Nothing
            If command = "ApplyPasswordChange" Then
                errorText = ChangeUserPassword(TCAdmin.SDK.Web.Session.GetCurrentUser(), Me.TextBoxCurrentPassword.Text, Me.TextBoxNewPassword.Text, Me.TextBoxVerifyNewPassword.Text)
                If errorText Is Nothing Then Me.Message1.ShowInformation("Your password has been changed.") Else Me.Message1.ShowError(errorText)
            End If
            Me.PlaceHolderSessionInfo.Visible = command = "CancelChangePassword"
            Me.PlaceHolderChangePassword.Visible = command = "ChangePassword"
            Me.PlaceHolderMessage.Visible = command = "ApplyPasswordChange"
            Me.LinkButtonPasswordChangedOK.Visible = errorText Is Nothing
            Me.LinkButtonPasswordErrorOK.Visible = errorText IsNot Nothing
        End Sub
    End Class
End Namespace
