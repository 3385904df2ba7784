Imports System.Web.UI
Imports TCAdmin.SDK.Objects

Namespace Web.TCAdminFtp
    ''' <summary>
    ''' Code-behind of the FTP server details control (~/Interface/TCAdminFtp/UserControls/ServerDetails.ascx):
    ''' the FTP module's tab of a server's form, the fields of the server's FTP server (enabled, welcome
    ''' message, IP and port, passive mode IP and ports, SSL/TLS mode, buffer size, session timeout,
    ''' speed limits), kept with the server by name after "Ftp." (Ftp.Enabled, so the server's own
    ''' Enabled stays its own). An unset one shows the markup's value; the welcome message, required,
    ''' shows a plain greeting until it is set.
    ''' </summary>
    Public Class ServerDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelWelcomeMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxWelcomeMessage As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorWelcomeMessage As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelFtpServerIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFtpServerIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorFtpServerIp As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelFtpServerPort As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxFtpServerPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelPassiveModeIp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPassiveModeIp As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorPassiveModeIp As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelPassivePortStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxPassivePortStart As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelPassivePortEnd As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxPassivePortEnd As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CompareValidatorPassivePorts As TCAdmin.SDK.Web.UI.CompareValidator
        Protected WithEvents LabelTlsMode As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTlsMode As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents TRSecureMode As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelBufferSize As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxBufferSize As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelSessionTimeout As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSessionTimeout As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxDownloadSpeed As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxDownloadSpeed As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxUploadSpeed As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxUploadSpeed As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxApplyLimitsBetweenMonitor As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxApplyLimitsToAdmin As TCAdmin.SDK.Web.UI.CheckBox

        ''' <summary>The fields kept with the server, by the name of the setting.</summary>
        Private Function Settings() As Dictionary(Of Control, String)
            Return Global.Web.Base.SettingsFields.Named(CheckBoxEnabled, TextBoxWelcomeMessage, TextBoxFtpServerIp, NumericTextBoxFtpServerPort, TextBoxPassiveModeIp,
                NumericTextBoxPassivePortStart, NumericTextBoxPassivePortEnd, DropDownListTlsMode, NumericTextBoxBufferSize, NumericTextBoxSessionTimeout,
                NumericTextBoxMaxDownloadSpeed, NumericTextBoxMaxUploadSpeed, CheckBoxApplyLimitsBetweenMonitor, CheckBoxApplyLimitsToAdmin).ToDictionary(Function(f) f.Key, Function(f) "Ftp." & f.Value)
        End Function

        Public Sub LoadSettings(server As Server)
            If server.Setting("Ftp.WelcomeMessage") Is Nothing Then Me.TextBoxWelcomeMessage.Text = "Welcome to the FTP server."
            Global.Web.Base.SettingsFields.ShowSettings(server, Settings())
        End Sub

        Public Sub SaveSettings(server As Server)
            Global.Web.Base.SettingsFields.TakeSettings(server, Settings())
        End Sub
    End Class
End Namespace
