Imports TCAdmin.SDK.Security

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the password recovery control (~/Interface/Base/UserControls/PasswordRecovery.ascx).
    ''' First the user name or e-mail (and the captcha when on): a verification code is mailed to the
    ''' user. Then the code: a new password is mailed and set. Return goes back to the login page.
    ''' </summary>
    Public Class PasswordRecovery1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Private Const RecoveryUserKey As String = "RecoveryUserId"

        Protected WithEvents PanelPasswordRecovery As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelLoginTitle As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolderPasswordRecovery As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelUserId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUserIdOrEmail As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorUserIdOrPassword As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents PlaceHolderBuiltInCaptcha As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PlaceHolderBuiltInCaptchaImage As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelBuiltInCaptchaCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBuiltInCaptchaCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PlaceHolderReCaptcha As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents recaptcha As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents PlaceHolderVerifyCode As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelVerifyCode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxVerifyCode As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorVerifyCode As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents PanelRecoveryButton As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents ButtonRecoverPassword As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Captcha.Setup(Me.PlaceHolderBuiltInCaptcha, Me.PlaceHolderReCaptcha, Me.recaptcha)
            ShowStep(Me.ViewState(RecoveryUserKey) IsNot Nothing)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Me.PlaceHolderBuiltInCaptcha.Visible Then Captcha.Draw(Me.PlaceHolderBuiltInCaptchaImage)
        End Sub

        Private Sub ButtonRecoverPassword_Click(sender As Object, e As EventArgs) Handles ButtonRecoverPassword.Click
            If Not Me.Page.IsValid Then Return
            If Me.ViewState(RecoveryUserKey) Is Nothing Then
                SendCode()
            Else
                SendNewPassword(TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.User)(CInt(Me.ViewState(RecoveryUserKey))))
            End If
        End Sub

        Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
            Me.Response.Redirect(TCAdmin.SDK.Web.UI.Page.LoginUrl, True)
        End Sub

        Private Sub SendCode()
            If Not Captcha.IsValid(Me.TextBoxBuiltInCaptchaCode.Text) Then
                Me.Message1.ShowError("The code is not valid.")
                Return
            End If
            Dim value As String = Me.TextBoxUserIdOrEmail.Text.Trim()
            Dim account As TCAdmin.SDK.Objects.User = If(TCAdmin.SDK.Objects.User.GetUserByUserName(value), TCAdmin.SDK.Objects.User.GetUserByEmail(value))
            If account Is Nothing OrElse String.IsNullOrEmpty(account.Email) Then
                Me.Message1.ShowError("No user with this username or email and an email address was found.")
                Return
            End If
            If Not Send(account, "Password recovery", String.Format("A password recovery was asked for the user {0}. The verification code is: {1}", account.UserName, account.NewRecoveryCode())) Then Return
            Me.ViewState(RecoveryUserKey) = account.Id
            ShowStep(True)
            Me.Message1.ShowInformation("A verification code has been sent to your email address.")
        End Sub

        Private Sub SendNewPassword(account As TCAdmin.SDK.Objects.User)
            If account Is Nothing OrElse Not account.CheckRecoveryCode(Me.TextBoxVerifyCode.Text.Trim()) Then
                Me.Message1.ShowError("The verification code is not valid.")
                Return
            End If
            Dim password As String = TCAdmin.SDK.Objects.User.NewPassword()
            If Not Send(account, "New password", String.Format("The new password of the user {0} is: {1}", account.UserName, password)) Then Return
            account.CompleteRecovery(password)
            account.Save()
            Me.ViewState.Remove(RecoveryUserKey)
            Me.PlaceHolderVerifyCode.Visible = False
            Me.ButtonRecoverPassword.Visible = False
            Me.Message1.ShowInformation("A new password has been sent to your email address.")
        End Sub

        Private Function Send(account As TCAdmin.SDK.Objects.User, subject As String, body As String) As Boolean
            Try
                TCAdmin.SDK.Mail.MailSender.Send(account.Email, subject, body)
                Return True
            Catch ex As Exception
                Me.Message1.ShowError("The email could not be sent: " & ex.Message)
                Return False
            End Try
        End Function

        ''' <summary>Shows the user name step, or the verification code step.</summary>
        Private Sub ShowStep(verifyCode As Boolean)
            Me.PlaceHolderPasswordRecovery.Visible = Not verifyCode
            Me.PlaceHolderVerifyCode.Visible = verifyCode
        End Sub
    End Class
End Namespace
