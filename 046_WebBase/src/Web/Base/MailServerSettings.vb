Imports System.Net.Mail
Imports TCAdmin.SDK.Objects

''' <summary>
''' Code-behind of the mail server settings page (~/Interface/Base/MailServerSettings.aspx): the SMTP
''' server the panel sends its mail with (server, port, TLS, login, default sender), or the default
''' configuration; the tool bar's Save keeps them in the system settings, and the Test tab sends a
''' message with the saved settings. The server rows show while the default configuration is not
''' used; a password left empty keeps the one saved.
''' </summary>
Public Class MailServerSettings
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents RadTabStripMailSettings As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabMailSettings As Telerik.Web.UI.RadTab
    Protected WithEvents TabMailTest As Telerik.Web.UI.RadTab
    Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
    Protected WithEvents RadMultiPageMailSettings As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PageViewMailSettings As Telerik.Web.UI.RadPageView
    Protected WithEvents TRUseDefaults As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents CheckBoxUseDefault As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents PlaceHolderDefaults As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents CheckBoxSendFromMaster As TCAdmin.SDK.Web.UI.CheckBox
    Protected WithEvents LabelSendMethod As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonSmtp As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonHttp As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents LabelTlsMode As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListTlsMode As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelMailServer As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxMailServer As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents RequiredFieldValidatorMailServer As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents LabelMailServerPort As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents NumericTextBoxPort As TCAdmin.SDK.Web.UI.NumericTextBox
    Protected WithEvents LabelUserName As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxUserName As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelPassword As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxPassword As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents LabelFromEmail As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxFromEmail As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents RegularExpressionValidatorFromEmailValid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
    Protected WithEvents RequiredFieldValidatorFromEmailRequired As TCAdmin.SDK.Web.UI.RequiredFieldValidator
    Protected WithEvents LabelFromName As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxFromName As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents PageViewMailTest As Telerik.Web.UI.RadPageView
    Protected WithEvents Label1 As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents TextBoxSendTestTo As TCAdmin.SDK.Web.UI.TextBox
    Protected WithEvents ButtonTest As TCAdmin.SDK.Web.UI.Button
    Protected WithEvents RegularExpressionValidatorTestEmailValid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
    Protected WithEvents RequiredFieldValidatorTestEmailRequired As TCAdmin.SDK.Web.UI.RequiredFieldValidator

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Me.TabToolBar1.ButtonDelete.Visible = False
        If Not Me.IsPostBack Then
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            Me.CheckBoxUseDefault.Checked = settings.UseDefaultMailSettings
            Me.CheckBoxSendFromMaster.Checked = settings("SendMailFromMaster") = "True"
            Me.DropDownListTlsMode.SelectedValue = CInt(settings.MailTlsMode).ToString()
            Me.TextBoxMailServer.Text = settings.MailServer
            Me.NumericTextBoxPort.Value = settings.MailServerPort
            Me.TextBoxUserName.Text = settings.MailUser
            Me.TextBoxFromEmail.Text = settings.MailFromEmail
            Me.TextBoxFromName.Text = settings.MailFromName
        End If
        Me.PlaceHolderDefaults.Visible = Not Me.CheckBoxUseDefault.Checked
    End Sub

    Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
        If e.Item.Value <> "save" Then Return
        Me.Validate("SmtpSettings")
        If Not Me.IsValid Then Return
        Dim settings As SystemSettings = SystemSettings.GetSettings()
        settings.UseDefaultMailSettings = Me.CheckBoxUseDefault.Checked
        settings.MailFromName = Me.TextBoxFromName.Text.Trim()
        If Not settings.UseDefaultMailSettings Then
            settings("SendMailFromMaster") = Me.CheckBoxSendFromMaster.Checked.ToString()
            settings.MailTlsMode = CType(CInt(Me.DropDownListTlsMode.SelectedValue), TCAdmin.SDK.Resources.Mail.SecureSmtpMode)
            settings.MailServer = Me.TextBoxMailServer.Text.Trim()
            settings.MailServerPort = CInt(If(Me.NumericTextBoxPort.Value, 25))
            settings.MailUser = Me.TextBoxUserName.Text.Trim()
            If Me.TextBoxPassword.Text.Length > 0 Then settings.MailPassword = Me.TextBoxPassword.Text
            settings.MailFromEmail = Me.TextBoxFromEmail.Text.Trim()
        End If
        settings.Save()
        Me.TabToolBar1.ShowInformation("The mail server settings have been saved.")
    End Sub

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        If Not Me.IsValid Then Return
        Dim address As String = Me.TextBoxSendTestTo.Text.Trim()
        Try
            Using message As New MailMessage()
                message.To.Add(address)
                message.Subject = "Test e-mail"
                message.Body = "This is a test e-mail sent with the panel's mail server settings."
                TCAdmin.SDK.Mail.MailSender.Send(message)
            End Using
            Me.TabToolBar1.ShowInformation("The test e-mail has been sent to " & address & ".")
        Catch ex As Exception When TypeOf ex Is SmtpException OrElse TypeOf ex Is InvalidOperationException
            Me.TabToolBar1.ShowError("The test e-mail could not be sent: " & ex.GetBaseException().Message)
        End Try
    End Sub
End Class
