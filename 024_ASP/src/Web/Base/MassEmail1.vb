Imports System.Net.Mail
Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the mass e-mail form (~/Interface/Base/UserControls/MassEmail.ascx): the type of
    ''' message chosen loads the control that chooses its recipients (GetUsers) and the mail template
    ''' (subject and bodies, which may hold the recipient's variables); Save gives each recipient (and,
    ''' when asked, each of its sub users) the message as a notification and, unless e-mails are off,
    ''' hands the e-mails to the mass e-mail monitor page, which sends them so many at a time.
    ''' </summary>
    Public Class MassEmail1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        ''' <summary>The control that chooses the recipients of each type of message.</summary>
        Private Shared ReadOnly MailerPaths As New Dictionary(Of String, String) From {
            {"user", "~/Interface/Base/UserControls/UserMassMailer.ascx"},
            {"service", "~/Interface/GameHosting/UserControls/ServiceMassMailer.ascx"},
            {"teamspeak", "~/Interface/GameHosting/UserControls/TeamSpeakServiceMassMailer.ascx"}}

        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelEmailType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListEmailType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents PlaceHolderMailer As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelFromName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFromName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TextBoxFromEmail As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorFromEmailValid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents PlaceHolderMailTemplate As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents CheckBoxOnePerUser As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxSendSubUsers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxForceView As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxDisableEmail As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelSendDelay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxBlock As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelEmails As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxEmailBlockDelay As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelSeconds As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _mailer As System.Web.UI.Control
        Private _template As Global.Web.Base.MailTemplate

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            ' The posted type is known here; its controls are made again on every request.
            Dim path As String = Nothing
            If Not MailerPaths.TryGetValue(Me.DropDownListEmailType.SelectedValue, path) Then Return
            _mailer = Me.LoadControl(path)
            _mailer.ID = "Mailer" & Me.DropDownListEmailType.SelectedValue
            Me.PlaceHolderMailer.Controls.Add(_mailer)
            _template = CType(Me.LoadControl("~/Interface/Base/UserControls/MailTemplate.ascx"), Global.Web.Base.MailTemplate)
            _template.ID = "MailTemplate1"
            Me.PlaceHolderMailTemplate.Controls.Add(_template)
            _template.ShowMessageTo = False
            _template.SetVariables(CustomMailTemplate.UserVariables.Keys)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _mailer Is Nothing Then Return
            Me.Page.Validate("MailTemplate")
            If Not Me.Page.IsValid Then Return
            ' The type's control chooses the users (late bound: the types' controls are in other parts).
            Dim users As List(Of User) = CObj(_mailer).GetUsers()
            If Me.CheckBoxSendSubUsers.Checked Then
                For Each user As User In users.ToArray()
                    users.AddRange(user.GetChildren().FindAll(Function(c) c.IsSubUser))
                Next
            End If
            Dim messages As New List(Of MailMessage)()
            For Each user As User In users
                Dim subject As String = CustomMailTemplate.Fill(_template.Subject, user, False)
                Dim html As String = CustomMailTemplate.Fill(_template.HtmlBody, user, True)
                Dim text As String = CustomMailTemplate.Fill(_template.TextBody, user, False)
                Dim notification As New UserMessage With {.UserId = user.UserId, .Subject = subject, .Body = If(text.Length > 0, text, html), .DateSent = Date.UtcNow}
                notification.Save()
                If Me.CheckBoxDisableEmail.Checked OrElse String.IsNullOrEmpty(user.Email) Then Continue For
                Dim message As MailMessage = CustomMailTemplate.NewMessage(Me.TextBoxFromEmail.Text, Me.TextBoxFromName.Text, subject, html, text)
                message.To.Add(user.Email)
                messages.Add(message)
            Next
            If messages.Count > 0 Then
                MonitorJob.Start(Me, "MassEmail", Tuple.Create(messages, CInt(If(Me.NumericTextBoxMaxBlock.Value, 25.0)), CInt(If(Me.NumericTextBoxEmailBlockDelay.Value, 30.0))))
            End If
            Me.TabToolBar1.ShowInformation(String.Format("The message has been given to {0} users.", users.Count))
        End Sub
    End Class
End Namespace
