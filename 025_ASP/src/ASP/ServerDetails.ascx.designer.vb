Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_tcadminftp_usercontrols_serverdetails_ascx
    Inherits Global.Web.TCAdminFtp.ServerDetails

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TCAdminFtp/UserControls/ServerDetails.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnabled = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxEnabled"
        __ctrl.Checked = True
        __ctrl.Text = "Enable the TCAdmin FTP server"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWelcomeMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelWelcomeMessage = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWelcomeMessage"
        __ctrl.Text = "Welcome Message:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxWelcomeMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxWelcomeMessage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxWelcomeMessage"
        __ctrl.ToolTip = "The message shown to the user when connecting to the FTP server."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorWelcomeMessage() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorWelcomeMessage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorWelcomeMessage"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxWelcomeMessage"
        __ctrl.ValidationGroup = "Server"
        __ctrl.ErrorMessage = "The FTP server's welcome message is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFtpServerIp() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFtpServerIp = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFtpServerIp"
        __ctrl.Text = "FTP IP:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFtpServerIp() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFtpServerIp = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxFtpServerIp"
        __ctrl.ToolTip = "The IP that will be used by the FTP server. Leave blank to use all available IPs."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorFtpServerIp() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        Me.RegularExpressionValidatorFtpServerIp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidatorFtpServerIp"
        __ctrl.ControlToValidate = "TextBoxFtpServerIp"
        __ctrl.ErrorMessage = "The FTP server IP is not valid."
        __ctrl.SetFocusOnError = True
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ValidationGroup = "Server"
        __ctrl.ValidationExpression = "\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFtpServerPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelFtpServerPort = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFtpServerPort"
        __ctrl.EnableViewState = False
        __ctrl.Text = "FTP Port:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxFtpServerPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxFtpServerPort = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxFtpServerPort"
        __ctrl.ToolTip = "The port used by the FTP server."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPassiveModeIp() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPassiveModeIp = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPassiveModeIp"
        __ctrl.EnableViewState = False
        __ctrl.Text = "IP for Passive Mode:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPassiveModeIp() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxPassiveModeIp = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxPassiveModeIp"
        __ctrl.ToolTip = "The IP that will be used by the FTP server for passive connections. If you have a hardware firewall or multiple networks set it to the external IP. Leave blank to use the default settings."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorPassiveModeIp() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        __ctrl = New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        Me.RegularExpressionValidatorPassiveModeIp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RegularExpressionValidatorPassiveModeIp"
        __ctrl.ControlToValidate = "TextBoxPassiveModeIp"
        __ctrl.ErrorMessage = "The IP for passive mode is not valid."
        __ctrl.SetFocusOnError = True
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ValidationGroup = "Server"
        __ctrl.ValidationExpression = "\b(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\b"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPassivePortStart() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPassivePortStart = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPassivePortStart"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Passive Port Start:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxPassivePortStart() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxPassivePortStart = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxPassivePortStart"
        __ctrl.ToolTip = "The port range used by the FTP server for passive connections. If you have a firewall you must open incoming TCP connections for this port range."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPassivePortEnd() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPassivePortEnd = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPassivePortEnd"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Passive Port End:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxPassivePortEnd() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxPassivePortEnd = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxPassivePortEnd"
        __ctrl.ToolTip = "The port range used by the FTP server for passive connections. If you have a firewall you must open inbound TCP connections for this port range."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCompareValidatorPassivePorts() As Global.TCAdmin.SDK.Web.UI.CompareValidator
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CompareValidator
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CompareValidator()
        Me.CompareValidatorPassivePorts = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CompareValidatorPassivePorts"
        __ctrl.ControlToCompare = "NumericTextBoxPassivePortStart"
        __ctrl.ControlToValidate = "NumericTextBoxPassivePortEnd"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ValidationGroup = "Server"
        __ctrl.Operator = Global.System.Web.UI.WebControls.ValidationCompareOperator.GreaterThan
        __ctrl.Type = Global.System.Web.UI.WebControls.ValidationDataType.Integer
        __ctrl.ErrorMessage = "Passive port end should be greater than passive port start."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTlsMode() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelTlsMode = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelTlsMode"
        __ctrl.EnableViewState = False
        __ctrl.Text = "SSL/TLS Mode:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelTlsMode()
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListTlsMode() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListTlsMode = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListTlsMode"
        __ctrl.EnumAssembly = "TCAdmin.FtpServer.ModuleApi"
        __ctrl.EnumType = "TCAdmin.FtpServer.ModuleApi.Resources.SecureFtpMode"
        __ctrl.ToolTip = "Disable or configure the FTP server's SSL mode.<br/><font color=""#FF0000"">The FTP server only supports secure connections when the FTP client is using <b>passive</b> mode.</font><br/><b>Explicit Connection:</b> The FTP client needs to issue a specific command to begin the SSL negotiation.<br/><b>Implicit Connection:</b> The SSL negotiation will start immediately after the connection is established."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlDropDownListTlsMode()
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(__ctrl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRSecureMode() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRSecureMode = __ctrl
        __ctrl.ID = "TRSecureMode"
        __ctrl.Visible = False
        Me.__BuildControl__control2(__ctrl.Cells)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBufferSize() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBufferSize = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelBufferSize"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Buffer Size:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxBufferSize() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxBufferSize = __ctrl
        __ctrl.SkinID = "NumericTextBoxBuffer"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxBufferSize"
        __ctrl.ToolTip = "The buffer size in bytes used to upload and download files. A higher buffer will improve speed but use more CPU and memory. This is also the buffer size used by the built-in FTP client."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSessionTimeout() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSessionTimeout = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelSessionTimeout"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Session Timeout:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxSessionTimeout() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxSessionTimeout = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxSessionTimeout"
        __ctrl.ToolTip = "The time in seconds after a session is disconnected if there is no activity. Set to 0 to disable."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxDownloadSpeed() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxDownloadSpeed = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaxDownloadSpeed"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Max Download Speed:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxDownloadSpeed() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMaxDownloadSpeed = __ctrl
        __ctrl.SkinID = "NumericTextBoxMaxInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMaxDownloadSpeed"
        __ctrl.ToolTip = "The maximum download speed in kilobytes per second. Set to 0 to disable."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxUploadSpeed() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxUploadSpeed = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaxUploadSpeed"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Max Upload Speed:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxUploadSpeed() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMaxUploadSpeed = __ctrl
        __ctrl.SkinID = "NumericTextBoxMaxInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMaxUploadSpeed"
        __ctrl.ToolTip = "The maximum upload speed in kilobytes per second. Set to 0 to disable."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxApplyLimitsBetweenMonitor() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxApplyLimitsBetweenMonitor = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxApplyLimitsBetweenMonitor"
        __ctrl.Checked = True
        __ctrl.Text = "Apply speed limits to transfers between monitors"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxApplyLimitsToAdmin() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxApplyLimitsToAdmin = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxApplyLimitsToAdmin"
        __ctrl.Checked = True
        __ctrl.Text = "Apply speed limits to admins"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_tcadminftp_usercontrols_serverdetails_ascx)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl9 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl10 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl11 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl12 As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim __ctrl13 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl14 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl15 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl16 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl17 As Global.TCAdmin.SDK.Web.UI.CompareValidator
        Dim __ctrl18 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl19 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl20 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl21 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl22 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl23 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl24 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl25 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl26 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl27 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl28 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<table  cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "        </td>" & vbCrLf &
            "        <td class=""FieldValue"">" & vbCrLf &
            "            "))
        __ctrl1 = Me.__BuildControlCheckBoxEnabled()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">"))
        __ctrl2 = Me.__BuildControlLabelWelcomeMessage()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">"))
        __ctrl3 = Me.__BuildControlTextBoxWelcomeMessage()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <div class=""Validator"">"))
        __ctrl4 = Me.__BuildControlRequiredFieldValidatorWelcomeMessage()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf &
            "        </td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">"))
        __ctrl5 = Me.__BuildControlLabelFtpServerIp()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">" & vbCrLf &
            "            "))
        __ctrl6 = Me.__BuildControlTextBoxFtpServerIp()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div class=""Validator"">"))
        __ctrl7 = Me.__BuildControlRegularExpressionValidatorFtpServerIp()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf &
            "        </td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "            "))
        __ctrl8 = Me.__BuildControlLabelFtpServerPort()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">"))
        __ctrl9 = Me.__BuildControlNumericTextBoxFtpServerPort()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "            "))
        __ctrl10 = Me.__BuildControlLabelPassiveModeIp()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">" & vbCrLf &
            "            "))
        __ctrl11 = Me.__BuildControlTextBoxPassiveModeIp()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div class=""Validator"">"))
        __ctrl12 = Me.__BuildControlRegularExpressionValidatorPassiveModeIp()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf &
            "        </td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "            "))
        __ctrl13 = Me.__BuildControlLabelPassivePortStart()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">" & vbCrLf &
            "            "))
        __ctrl14 = Me.__BuildControlNumericTextBoxPassivePortStart()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "            "))
        __ctrl15 = Me.__BuildControlLabelPassivePortEnd()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">" & vbCrLf &
            "            "))
        __ctrl16 = Me.__BuildControlNumericTextBoxPassivePortEnd()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <div class=""Validator"">"))
        __ctrl17 = Me.__BuildControlCompareValidatorPassivePorts()
        __parser.AddParsedSubObject(__ctrl17)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf &
            "        </td>        " & vbCrLf &
            "    </tr>" & vbCrLf &
            "    "))
        __ctrl18 = Me.__BuildControlTRSecureMode()
        __parser.AddParsedSubObject(__ctrl18)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "            "))
        __ctrl19 = Me.__BuildControlLabelBufferSize()
        __parser.AddParsedSubObject(__ctrl19)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">"))
        __ctrl20 = Me.__BuildControlNumericTextBoxBufferSize()
        __parser.AddParsedSubObject(__ctrl20)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">"))
        __ctrl21 = Me.__BuildControlLabelSessionTimeout()
        __parser.AddParsedSubObject(__ctrl21)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">"))
        __ctrl22 = Me.__BuildControlNumericTextBoxSessionTimeout()
        __parser.AddParsedSubObject(__ctrl22)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "            "))
        __ctrl23 = Me.__BuildControlLabelMaxDownloadSpeed()
        __parser.AddParsedSubObject(__ctrl23)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">"))
        __ctrl24 = Me.__BuildControlNumericTextBoxMaxDownloadSpeed()
        __parser.AddParsedSubObject(__ctrl24)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "            "))
        __ctrl25 = Me.__BuildControlLabelMaxUploadSpeed()
        __parser.AddParsedSubObject(__ctrl25)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "        <td class=""FieldValue"">"))
        __ctrl26 = Me.__BuildControlNumericTextBoxMaxUploadSpeed()
        __parser.AddParsedSubObject(__ctrl26)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "        </td>" & vbCrLf &
            "        <td class=""FieldValue"">" & vbCrLf &
            "            "))
        __ctrl27 = Me.__BuildControlCheckBoxApplyLimitsBetweenMonitor()
        __parser.AddParsedSubObject(__ctrl27)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""FieldName"">" & vbCrLf &
            "        </td>" & vbCrLf &
            "        <td class=""FieldValue"">" & vbCrLf &
            "            "))
        __ctrl28 = Me.__BuildControlCheckBoxApplyLimitsToAdmin()
        __parser.AddParsedSubObject(__ctrl28)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "    <tr>" & vbCrLf &
            "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2""></td>" & vbCrLf &
            "    </tr>" & vbCrLf &
            "</table>"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
