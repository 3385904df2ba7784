' Builds the mail server settings page: a tab strip with two tabs, a toolbar, and a multi-page
' holding a settings form and a test-send form, placed into the master page's main content area.
' Construction runs first and, once per application domain, loads the shared string resource and
' the file dependency list. FrameworkInitialize then points the page at that resource and calls
' __BuildControlTree, which registers __BuildControlContent1 as the content template. That
' template builds PanelContainer, and each builder below it creates one control, applies its skin
' and settings, adds its children in render order, and returns it to its parent builder. Two
' validation groups, SmtpSettings and TestSettings, keep the settings validators separate from the
' test-send validators.
Imports Web.Base
Imports System.ComponentModel
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Misc
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Diagnostics

Namespace Global.ASP
''' <summary>
''' Page class for MailServerSettings.aspx. It adds only the control tree and page setup on top of
''' Web.Base.MailServerSettings. It holds session state through both IRequiresSessionState and
''' IReadOnlySessionState.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_mailserversettings_aspx
    Inherits Web.Base.MailServerSettings
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by every instance in the application domain. The first constructor call sets it, so
    ''' later instances reuse the resource and dependency objects instead of reading them again.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Read once in the constructor. FrameworkInitialize passes it to SetStringResourcePointer, and
    ''' CreateResourceBasedLiteralControl later cuts literal markup out of it, so it must be loaded
    ''' before the tree is built.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Wrapped list of the page, master and user control files, built once and attached to every
    ''' instance in FrameworkInitialize.
    ''' </summary>
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' The base constructor runs first, so anything the base class sets up is ready before the
        ' shared state is checked.
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/MailServerSettings.aspx"
        ' Only the first instance runs this block; later instances skip it and reuse the shared
        ' fields.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' A VB array bound of 4 gives five slots, indexes 0 to 4, one for each file below.
            ' Adding a dependency means raising the bound as well.
            Dim dependencies(4) As String
            dependencies(0) = "~/Interface/Base/MailServerSettings.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            ' Stores the wrapped form so AddWrappedFileDependencies can attach it to each instance
            ' without wrapping the paths again.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds. It is set on every construction, not only inside the
        ' one-time block, so each request gets this very long limit.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            ' Casts the context's profile to DefaultProfile, so the property is only as typed as
            ' the profile the application configures.
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Returning False turns off ASP.NET's wiring of Page_Load-style handlers by name, so
            ' page events only fire through handlers attached in code.
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            ' Shadows the base property so callers get the application object typed as global_asax
            ' rather than as HttpApplication.
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabMailSettings() As Telerik.Web.UI.RadTab
        ' Each builder follows the same pattern: create the control, publish it through the page
        ' member of the same name, apply the theme skin, then set its properties.
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabMailSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Mail Settings"
        ' PageViewID links this tab to the RadPageView with ID PageViewMailSettings. Clicking the
        ' tab shows that view, so the two IDs must stay in step.
        ctrl.PageViewID = "PageViewMailSettings"
        ' Sets the ID as a plain attribute through IAttributeAccessor rather than through the ID
        ' property.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabMailSettings")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabMailTest() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabMailTest = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Test"
        ' Links the Test tab to the PageViewMailTest view built in __BuildControlPageViewMailTest.
        ctrl.PageViewID = "PageViewMailTest"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabMailTest")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        ' Tabs are added in order: index 0 is Mail Settings and index 1 is Test. Page views are
        ' added to the multi-page in the same order, and both controls start at index 0.
        Dim tabSettings As Telerik.Web.UI.RadTab = Me.__BuildControlTabMailSettings()
        __ctrl.Add(tabSettings)
        Dim tabTest As Telerik.Web.UI.RadTab = Me.__BuildControlTabMailTest()
        __ctrl.Add(tabTest)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripMailSettings() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripMailSettings = ctrl
        ' SkinID is set before ApplyStyleSheetSkin because the skin lookup uses it. Setting it
        ' afterwards would leave the theme skin unapplied.
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStripMailSettings"
        ' Must equal the ID given in __BuildControlRadMultiPageMailSettings, or switching tabs
        ' will not change the visible page view.
        ctrl.MultiPageID = "RadMultiPageMailSettings"
        ' Opens on the first tab, Mail Settings, matching the multi-page's SelectedIndex and the
        ' Selected flag on PageViewMailSettings.
        ctrl.SelectedIndex = 0
        Me.__BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = ctrl
        ' InitializeAsUserControl hooks the user control to the hosting page so it runs its own
        ' initialization. It is created in code instead of loaded from its .ascx path.
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Label cell of the use-default row. It gets no content, so only the class attribute
        ' renders.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxUseDefault() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxUseDefault = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckBoxUseDefault"
        ctrl.Text = "Use default configuration"
        ' AutoPostBack submits the form as soon as the box is ticked or cleared, so the server can
        ' react to the choice before the rest of the form is filled in.
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim ctrlUseDefault As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxUseDefault()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' Nested through IParserAccessor, so the checkbox becomes a child of the value cell just
        ' as if it had been written in markup.
        parser.AddParsedSubObject(ctrlUseDefault)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' The name cell goes first and the value cell second, giving the row its label-then-field
        ' column order.
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control5()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRUseDefaults() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()
        ' TRUseDefaults is a server-side row with an ID, so code can reach the whole use-default
        ' row, for example to hide it, as one control.
        Me.TRUseDefaults = ctrl
        ctrl.ID = "TRUseDefaults"
        Me.__BuildControl__control3(ctrl.Cells)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSendFromMaster() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxSendFromMaster = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckBoxSendFromMaster"
        ctrl.Text = "Send mail from master"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSendMethod() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelSendMethod = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelSendMethod"
        ' View state is off because the label's text is fixed here and rebuilt on every request,
        ' so nothing needs to round-trip.
        ctrl.EnableViewState = False
        ctrl.Text = "Send Method:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSmtp() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonSmtp = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioButtonSmtp"
        ctrl.Text = "SMTP"
        ' Both radio buttons share the GroupName SendMethod, so the browser lets only one be
        ' selected at a time.
        ctrl.GroupName = "SendMethod"
        ' SMTP starts checked. With the HTTP button disabled and hidden, it is the only send
        ' method the form offers.
        ctrl.Checked = True
        ctrl.ToolTip = "Mail is sent using the SMTP protocol."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonHttp() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonHttp = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadioButtonHttp"
        ctrl.Text = "HTTP"
        ctrl.GroupName = "SendMethod"
        ' Disabled and also not Visible, so this button is not rendered at all. It stays in the
        ' tree, so code can still read it, and its Checked value stays False unless code sets it.
        ctrl.Enabled = False
        ctrl.ToolTip = "Mail is sent using the HTTP protocol. (Hotmail)"
        ctrl.Visible = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTlsMode() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelTlsMode = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelTlsMode"
        ctrl.EnableViewState = False
        ctrl.Text = "SSL/TLS Mode:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListTlsMode() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListTlsMode = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DropDownListTlsMode"
        ' EnumAssembly and EnumType name the enum behind this list as strings, so renaming or
        ' moving that enum breaks the list at run time, not at compile time.
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Mail.SecureSmtpMode"
        ' The tooltip holds HTML markup, so the control must render it as HTML for the colours and
        ' bold text to show.
        ctrl.ToolTip = "Disable or configure the SMTP client's SSL mode.<br/><font color=""#FF0000"">Only enable if the SMTP server supports this feature. </font><br/><b>Explicit:</b> The SMTP client needs to issue a specific command to begin the SSL negotiation.<br/><b>Disabled:</b> No SSL security. All communication will be in plaintext mode."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMailServer() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelMailServer = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelMailServer"
        ctrl.EnableViewState = False
        ctrl.Text = "Server:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxMailServer() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMailServer = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TextBoxMailServer"
        ctrl.ToolTip = "The server used to send mail."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorMailServer() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorMailServer = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidatorMailServer"
        ' Dynamic display takes up layout space only while the error message is shown, so the
        ' Validator div stays empty when the field is valid.
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxMailServer"
        ' Runs only when a control with ValidationGroup SmtpSettings posts back. The test button
        ' uses TestSettings, so an empty server field does not block sending a test.
        ctrl.ValidationGroup = "SmtpSettings"
        ctrl.ErrorMessage = "The mail server's IP or hostname is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMailServerPort() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelMailServerPort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelMailServerPort"
        ctrl.EnableViewState = False
        ctrl.Text = "Port:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        ' Lets the number box round a value it is given rather than reject it.
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxPort() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxPort = ctrl
        ' The NumericTextBoxUInt skin supplies the numeric limits and format, so allowed port
        ' values come from the theme and not from this code.
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NumericTextBoxPort"
        ctrl.ToolTip = "The mail server's port. The default SMTP port is 25."
        Me.__BuildControl__control6(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserName() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelUserName"
        ctrl.EnableViewState = False
        ctrl.Text = "User:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxUserName() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxUserName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TextBoxUserName"
        ctrl.ToolTip = "If the mail server requires authentication, enter the user name."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPassword() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelPassword = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelPassword"
        ctrl.EnableViewState = False
        ctrl.Text = "Password:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPassword() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxPassword = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TextBoxPassword"
        ' Password mode renders a masked input, and ASP.NET does not write the Text back into the
        ' page on postback. The field therefore shows empty after each round trip unless code
        ' fills it again.
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.ToolTip = "If the mail server requires authentication, enter the password."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFromEmail() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelFromEmail = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelFromEmail"
        ctrl.EnableViewState = False
        ctrl.Text = "Default ""From"" Email:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFromEmail() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFromEmail = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TextBoxFromEmail"
        ctrl.ToolTip = "The email shown in the 'from' mail header. On some mail servers the email used to authenticate must be the same as the 'from' email."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorFromEmailValid() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        Me.RegularExpressionValidatorFromEmailValid = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidatorFromEmailValid"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ErrorMessage = "The e-mail address is not valid."
        ctrl.ValidationExpression = "^[\w\.\-\+]+@[a-zA-Z0-9\-]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,10}){1,2}$"
        ctrl.ControlToValidate = "TextBoxFromEmail"
        ' The same group as the mail server validator, so both fields are checked together when
        ' the SmtpSettings group validates.
        ctrl.ValidationGroup = "SmtpSettings"
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorFromEmailRequired() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        ' Needed alongside the regular expression validator because a RegularExpressionValidator
        ' treats empty input as valid. Without this, an empty From address would pass.
        Me.RequiredFieldValidatorFromEmailRequired = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidatorFromEmailRequired"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxFromEmail"
        ctrl.ValidationGroup = "SmtpSettings"
        ctrl.ErrorMessage = "An e-mail address is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDefaults() As TCAdmin.SDK.Web.UI.PlaceHolder
        ' Everything added to this placeholder, from the send-from-master row through the From
        ' email row, shows or hides as one unit through its Visible property. The From name row is
        ' added outside it and is not affected.
        Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderDefaults = ctrl
        ctrl.ID = "PlaceHolderDefaults"
        Dim ctrlSendFromMaster As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrlPortLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlPort As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrlUserNameLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlUserName As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrlPasswordLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlPassword As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrlFromEmailLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlFromEmail As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrlFromEmailValid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim ctrlFromEmailRequired As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrlSendMethodLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlSmtp, ctrlHttp As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrlTlsModeLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlTlsMode As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrlMailServerLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlMailServer As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrlMailServerRequired As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' The literal strings around each control open and close the tr and td tags. Each row's
        ' tags are split across neighbouring literals, so moving a control means moving the
        ' literal markup around it as well.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName""></td>" & vbCrLf & "                        <td class=""FieldValue"">"))
        ' Controls are added in the same order they appear in the rendered page. Changing the
        ' order of these calls changes the layout of the rows.
        ctrlSendFromMaster = Me.__BuildControlCheckBoxSendFromMaster()
        parser.AddParsedSubObject(ctrlSendFromMaster)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlSendMethodLabel = Me.__BuildControlLabelSendMethod()
        parser.AddParsedSubObject(ctrlSendMethodLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ' Both radio buttons go into the same value cell, one after the other, so the hidden HTTP
        ' option does not add a row of its own.
        ctrlSmtp = Me.__BuildControlRadioButtonSmtp()
        parser.AddParsedSubObject(ctrlSmtp)
        ctrlHttp = Me.__BuildControlRadioButtonHttp()
        parser.AddParsedSubObject(ctrlHttp)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlTlsModeLabel = Me.__BuildControlLabelTlsMode()
        parser.AddParsedSubObject(ctrlTlsModeLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlTlsMode = Me.__BuildControlDropDownListTlsMode()
        parser.AddParsedSubObject(ctrlTlsMode)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlMailServerLabel = Me.__BuildControlLabelMailServer()
        parser.AddParsedSubObject(ctrlMailServerLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlMailServer = Me.__BuildControlTextBoxMailServer()
        parser.AddParsedSubObject(ctrlMailServer)
        ' The validator sits in a Validator div right after its text box, so its error message
        ' appears beside the field it checks.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Validator"">"))
        ctrlMailServerRequired = Me.__BuildControlRequiredFieldValidatorMailServer()
        parser.AddParsedSubObject(ctrlMailServerRequired)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlPortLabel = Me.__BuildControlLabelMailServerPort()
        parser.AddParsedSubObject(ctrlPortLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlPort = Me.__BuildControlNumericTextBoxPort()
        parser.AddParsedSubObject(ctrlPort)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlUserNameLabel = Me.__BuildControlLabelUserName()
        parser.AddParsedSubObject(ctrlUserNameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlUserName = Me.__BuildControlTextBoxUserName()
        parser.AddParsedSubObject(ctrlUserName)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlPasswordLabel = Me.__BuildControlLabelPassword()
        parser.AddParsedSubObject(ctrlPasswordLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlPassword = Me.__BuildControlTextBoxPassword()
        parser.AddParsedSubObject(ctrlPassword)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlFromEmailLabel = Me.__BuildControlLabelFromEmail()
        parser.AddParsedSubObject(ctrlFromEmailLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlFromEmail = Me.__BuildControlTextBoxFromEmail()
        parser.AddParsedSubObject(ctrlFromEmail)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Validator"">"))
        ' The format check goes before the required check in the same div. With Dynamic display,
        ' only the message of the validator that fails takes up space.
        ctrlFromEmailValid = Me.__BuildControlRegularExpressionValidatorFromEmailValid()
        parser.AddParsedSubObject(ctrlFromEmailValid)
        ctrlFromEmailRequired = Me.__BuildControlRequiredFieldValidatorFromEmailRequired()
        parser.AddParsedSubObject(ctrlFromEmailRequired)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelFromName() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelFromName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LabelFromName"
        ctrl.EnableViewState = False
        ctrl.Text = "Default ""From"" Name:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxFromName() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxFromName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TextBoxFromName"
        ctrl.ToolTip = "The name shown in the 'from' mail header."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewMailSettings() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewMailSettings = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PageViewMailSettings"
        ' Marks this view as the one shown first, matching index 0 on both the tab strip and the
        ' multi-page.
        ctrl.Selected = True
        Dim ctrlUseDefaultsRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrlDefaults As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrlFromNameLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlFromName As TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' Leading markup for this view is cut from the shared string resource rather than built as
        ' a new string. This depends on SetStringResourcePointer having run earlier in
        ' FrameworkInitialize.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(311, 261, True))
        ' The use-default row comes before the placeholder, so its AutoPostBack checkbox appears
        ' above the settings it governs.
        ctrlUseDefaultsRow = Me.__BuildControlTRUseDefaults()
        parser.AddParsedSubObject(ctrlUseDefaultsRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        ctrlDefaults = Me.__BuildControlPlaceHolderDefaults()
        ' Only a line break separates the row and the placeholder; the placeholder's own literals
        ' supply its tr tags.
        parser.AddParsedSubObject(ctrlDefaults)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        ctrlFromNameLabel = Me.__BuildControlLabelFromName()
        parser.AddParsedSubObject(ctrlFromNameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlFromName = Me.__BuildControlTextBoxFromName()
        parser.AddParsedSubObject(ctrlFromName)
        ' Closes the From name row, adds a full-width spacer row using colspan 2, and closes the
        ' table for the settings view.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.Label1 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label1"
        ctrl.EnableViewState = False
        ctrl.Text = "Send Test To:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSendTestTo() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxSendTestTo = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TextBoxSendTestTo"
        ctrl.ToolTip = "Enter the email account where a test message will be sent."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonTest() As TCAdmin.SDK.Web.UI.Button
        Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
        Me.ButtonTest = ctrl
        ctrl.SkinID = "NormalButton"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ButtonTest"
        ctrl.Text = "Send"
        ' Clicking Send validates only the TestSettings group: the two validators on the test
        ' address below. The SMTP settings fields are not checked by this button.
        ctrl.ValidationGroup = "TestSettings"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidatorTestEmailValid() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        Me.RegularExpressionValidatorTestEmailValid = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RegularExpressionValidatorTestEmailValid"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ErrorMessage = "The e-mail address is not valid."
        ' Same pattern as the From email check, so both address fields accept and reject the same
        ' inputs.
        ctrl.ValidationExpression = "^[\w\.\-\+]+@[a-zA-Z0-9\-]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,10}){1,2}$"
        ctrl.ControlToValidate = "TextBoxSendTestTo"
        ctrl.ValidationGroup = "TestSettings"
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorTestEmailRequired() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        ' Catches the empty case that the regular expression validator lets through, so Send
        ' cannot go out with no recipient.
        Me.RequiredFieldValidatorTestEmailRequired = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidatorTestEmailRequired"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxSendTestTo"
        ctrl.ValidationGroup = "TestSettings"
        ctrl.ErrorMessage = "An e-mail address is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewMailTest() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewMailTest = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PageViewMailTest"
        Dim ctrlSendTestToLabel As TCAdmin.SDK.Web.UI.Label
        Dim ctrlSendTestTo As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrlTestButton As TCAdmin.SDK.Web.UI.Button
        Dim ctrlTestEmailValid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim ctrlTestEmailRequired As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' Leading markup for the test view comes from the string resource, like the settings view,
        ' at its own offset and length.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(572, 343, True))
        ctrlSendTestToLabel = Me.__BuildControlLabel1()
        parser.AddParsedSubObject(ctrlSendTestToLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        ctrlSendTestTo = Me.__BuildControlTextBoxSendTestTo()
        parser.AddParsedSubObject(ctrlSendTestTo)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        ' The button sits between the address box and its validators, so error messages render
        ' below the button.
        ctrlTestButton = Me.__BuildControlButtonTest()
        parser.AddParsedSubObject(ctrlTestButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""Validator"">"))
        ctrlTestEmailValid = Me.__BuildControlRegularExpressionValidatorTestEmailValid()
        parser.AddParsedSubObject(ctrlTestEmailValid)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        ctrlTestEmailRequired = Me.__BuildControlRequiredFieldValidatorTestEmailRequired()
        parser.AddParsedSubObject(ctrlTestEmailRequired)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageMailSettings() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageMailSettings = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPageMailSettings"
        ' Starts on the first page view. Views are indexed in the order they are added, settings
        ' first and then test, matching the tab order.
        ctrl.SelectedIndex = 0
        Dim ctrlSettingsView, ctrlTestView As Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        ctrlSettingsView = Me.__BuildControlPageViewMailSettings()
        parser.AddParsedSubObject(ctrlSettingsView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        ctrlTestView = Me.__BuildControlPageViewMailTest()
        parser.AddParsedSubObject(ctrlTestView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ' Sets the page as the panel's template control, so the panel works in the context of this
        ' page.
        ctrl.TemplateControl = Me
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim ctrlTabStrip As Telerik.Web.UI.RadTabStrip
        Dim ctrlToolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrlMultiPage As Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div>" & vbCrLf & "            "))
        ctrlTabStrip = Me.__BuildControlRadTabStripMailSettings()
        parser.AddParsedSubObject(ctrlTabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        ctrlToolBar = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(ctrlToolBar)
        ' The tab strip and toolbar share the first div; the multi-page goes in a second div
        ' styled display:block, so it renders below them.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div style=""display:block;"">" & vbCrLf & "        "))
        ctrlMultiPage = Me.__BuildControlRadMultiPageMailSettings()
        parser.AddParsedSubObject(ctrlMultiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim ctrlContainer As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        ctrlContainer = Me.__BuildControlPanelContainer()
        parser.AddParsedSubObject(ctrlContainer)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_mailserversettings_aspx)
        ' Page settings are applied before any child control is built, so the master page file and
        ' view state mode are set before the content template is registered.
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' Stored in the base class's PageId property; the value itself is not used anywhere in
        ' this page.
        __ctrl.PageId = 16
        ' Always encrypts view state, including the values of the settings controls that keep view
        ' state.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is set up before the content template is registered and built, so
        ' culture-dependent work while building controls uses the chosen culture.
        Me.InitializeCulture()
        ' The key must match a ContentPlaceHolder ID in Main.master. If it does not, this content
        ' is never placed and the page renders without the form.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The only direct child of the page is a line break, because all visible content reaches
        ' the page through the master page's placeholder.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Order matters here: the base setup first, then the resource pointer, which the tree
        ' builders need for resource-based literals, then the tree, then the file dependencies.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed value, so every instance of this page reports the same type hash.
        Return -1394788324
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Adds nothing and passes the request straight to the base handler, which runs the usual
        ' page life cycle, including FrameworkInitialize.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
