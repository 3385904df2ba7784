Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the security settings control (~/Interface/Base/UserControls/SecuritySettings.ascx):
    ''' the captcha of the login and password recovery pages (none, built-in, or ReCaptcha with its
    ''' keys), SSL access, password rules, allowed IPs, login notifications, two-step verification
    ''' and maintenance mode of the system settings; the tool bar's Save keeps them. The ReCaptcha
    ''' keys show while ReCaptcha is chosen.
    ''' </summary>
    Public Class SecuritySettings1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadTabStripSecurity As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabPasswordSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents RadMultiPageSecurity As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PageViewPasswordSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents PanelPageviewContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents CheckBoxDecryptablePasswords As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelSslAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonSslNone As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonSslLogins As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonSslFull As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelCaptcha As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDisabled As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonEnableBuiltInCaptcha As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonEnableReCaptcha As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents PlaceHolderReCaptcha As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelReCaptchaPublicKey As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxReCaptchaPublicKey As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelReCaptchaPrivateKey As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxReCaptchaPrivateKey As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents ReCaptchaReminder As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents LabelTeamSpeak3Reminder As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelMinPasswordLength As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMinPasswordLength As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelRequiredCharacters As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUpperCaseChars As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxUpperCaseChars As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelNumericChars As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxNumericChars As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelNonAlphaNumericChars As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxNonAlphaNumericChars As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxEnforcePasswordRulesAdmins As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnforcePasswordRulesUsers As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelAllowedIps As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxAllowedIps As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxEnforceAllowedIpsAdmins As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnforceAllowedIpsSubAdmins As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PlaceHolderBans As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelBans As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelMaxLogins As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxLogins As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelBanTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxBanTime As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxNeverBanAllowedIps As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxShowLoginAttempts As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelLoginNotifications As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxLoginNotificationAdmins As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxLoginNotificationSubAdmins As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelTwoStep As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxEnforceTwoStepAdmin As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxEnforceTwoStepSubAdmin As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents Label1 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxMaintenanceModeWeb As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxMaintenanceModeFtp As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelMaintenanceMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMaintenanceMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMaintenanceRedirectUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMaintenanceRedirectUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorMaintenanceRedirectUrl As TCAdmin.SDK.Web.UI.RegularExpressionValidator

        ''' <summary>
        ''' The settings the form edits by name (those of the hidden bans rows aside), with their
        ''' controls: a check box, or a text or numeric box.
        ''' </summary>
        Private Function Fields() As Dictionary(Of String, System.Web.UI.Control)
            Return New Dictionary(Of String, System.Web.UI.Control) From {
                {"DecryptablePasswords", Me.CheckBoxDecryptablePasswords}, {"MinPasswordLength", Me.NumericTextBoxMinPasswordLength},
                {"RequiredUpperCaseChars", Me.NumericTextBoxUpperCaseChars}, {"RequiredNumericChars", Me.NumericTextBoxNumericChars},
                {"RequiredNonAlphaNumericChars", Me.NumericTextBoxNonAlphaNumericChars}, {"EnforcePasswordRulesAdmins", Me.CheckBoxEnforcePasswordRulesAdmins},
                {"EnforcePasswordRulesUsers", Me.CheckBoxEnforcePasswordRulesUsers}, {"AllowedIps", Me.TextBoxAllowedIps},
                {"EnforceAllowedIpsAdmins", Me.CheckBoxEnforceAllowedIpsAdmins}, {"EnforceAllowedIpsSubAdmins", Me.CheckBoxEnforceAllowedIpsSubAdmins},
                {"LoginNotificationAdmins", Me.CheckBoxLoginNotificationAdmins}, {"LoginNotificationSubAdmins", Me.CheckBoxLoginNotificationSubAdmins},
                {"EnforceTwoStepAdmins", Me.CheckBoxEnforceTwoStepAdmin}, {"EnforceTwoStepSubAdmins", Me.CheckBoxEnforceTwoStepSubAdmin},
                {"MaintenanceModeWeb", Me.CheckBoxMaintenanceModeWeb}, {"MaintenanceModeFtp", Me.CheckBoxMaintenanceModeFtp},
                {"MaintenanceMessage", Me.TextBoxMaintenanceMessage}, {"MaintenanceRedirectUrl", Me.TextBoxMaintenanceRedirectUrl}}
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            If Not Me.IsPostBack Then LoadSettings(SystemSettings.GetSettings())
            Me.PlaceHolderReCaptcha.Visible = Me.RadioButtonEnableReCaptcha.Checked
        End Sub

        Private Sub LoadSettings(settings As SystemSettings)
            For Each field As KeyValuePair(Of String, System.Web.UI.Control) In Fields()
                Dim value As String = settings(field.Key)
                If value Is Nothing Then Continue For
                If TypeOf field.Value Is System.Web.UI.WebControls.CheckBox Then
                    CType(field.Value, System.Web.UI.WebControls.CheckBox).Checked = value = "True"
                Else
                    CType(field.Value, System.Web.UI.WebControls.TextBox).Text = value
                End If
            Next
            Me.RadioButtonSslLogins.Checked = settings("SslAccess") = "Logins"
            Me.RadioButtonSslFull.Checked = settings("SslAccess") = "Full"
            Me.RadioButtonSslNone.Checked = Not (Me.RadioButtonSslLogins.Checked OrElse Me.RadioButtonSslFull.Checked)
            Me.RadioButtonEnableBuiltInCaptcha.Checked = settings.CaptchaType = CaptchaType.BuiltIn
            Me.RadioButtonEnableReCaptcha.Checked = settings.CaptchaType = CaptchaType.ReCaptcha
            Me.RadioButtonDisabled.Checked = settings.CaptchaType = CaptchaType.Disabled
            Me.TextBoxReCaptchaPublicKey.Text = settings.ReCaptchaSiteKey
            Me.TextBoxReCaptchaPrivateKey.Text = settings.ReCaptchaSecretKey
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Me.Page.Validate("Security")
            If Not Me.Page.IsValid Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            For Each field As KeyValuePair(Of String, System.Web.UI.Control) In Fields()
                If TypeOf field.Value Is System.Web.UI.WebControls.CheckBox Then
                    settings(field.Key) = CType(field.Value, System.Web.UI.WebControls.CheckBox).Checked.ToString()
                Else
                    settings(field.Key) = CType(field.Value, System.Web.UI.WebControls.TextBox).Text.Trim()
                End If
            Next
            settings("SslAccess") = If(Me.RadioButtonSslFull.Checked, "Full", If(Me.RadioButtonSslLogins.Checked, "Logins", "None"))
            settings.CaptchaType = If(Me.RadioButtonEnableBuiltInCaptcha.Checked, CaptchaType.BuiltIn, If(Me.RadioButtonEnableReCaptcha.Checked, CaptchaType.ReCaptcha, CaptchaType.Disabled))
            If Me.RadioButtonEnableReCaptcha.Checked Then
                settings.ReCaptchaSiteKey = Me.TextBoxReCaptchaPublicKey.Text.Trim()
                settings.ReCaptchaSecretKey = Me.TextBoxReCaptchaPrivateKey.Text.Trim()
            End If
            settings.Save()
            Me.TabToolBar1.ShowInformation("The security settings have been saved.")
        End Sub
    End Class
End Namespace
