Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_changepassword_ascx
        Inherits Global.Web.Base.ChangePassword1

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ChangePassword.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabChangePasswordInfo() As Global.Telerik.Web.UI.RadTab
            Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            Me.TabChangePasswordInfo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Change Password"
            __ctrl.PageViewID = "PageViewChangePasswordInformation"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabChangePasswordInfo")
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabTwoStep() As Global.Telerik.Web.UI.RadTab
            Dim __ctrl As Global.Telerik.Web.UI.RadTab = New Global.Telerik.Web.UI.RadTab()
            Me.TabTwoStep = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Two-Step Verification"
            __ctrl.PageViewID = "PageViewChangeTwoStepVerification"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabTwoStep")
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            Dim tabChangePasswordInfoControl As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabChangePasswordInfo()
            __ctrl.Add(tabChangePasswordInfoControl)
            Dim tabTwoStepControl As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabTwoStep()
            __ctrl.Add(tabTwoStepControl)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripChangePasswordDetails() As Global.Telerik.Web.UI.RadTabStrip
            Dim __ctrl As Global.Telerik.Web.UI.RadTabStrip = New Global.Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripChangePasswordDetails = __ctrl
            __ctrl.SkinID = "RadTabStrip"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadTabStripChangePasswordDetails"
            __ctrl.MultiPageID = "RadMultiPageChangePasswordDetails"
            __ctrl.SelectedIndex = 0
            Me.__BuildControl__control2(__ctrl.Tabs)
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TabToolBar1"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelCurrentPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelCurrentPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelCurrentPassword"
            __ctrl.Text = "Current Password:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCurrentPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxCurrentPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxCurrentPassword"
            __ctrl.ToolTip = "Enter your current password."
            __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorCurrentPassword() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorCurrentPassword = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorCurrentPassword"
            __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxCurrentPassword"
            __ctrl.ValidationGroup = "ChangePassword"
            __ctrl.ErrorMessage = "Your current password is required."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelNewPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelNewPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelNewPassword"
            __ctrl.Text = "New Password:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxNewPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxNewPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxNewPassword"
            __ctrl.ToolTip = "Enter your new password."
            __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorNewPassword() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorNewPassword = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorNewPassword"
            __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxNewPassword"
            __ctrl.ValidationGroup = "ChangePassword"
            __ctrl.ErrorMessage = "Your new password is required."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelVerifyPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelVerifyPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelVerifyPassword"
            __ctrl.Text = "Verify Password:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxVerifyPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxVerifyPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxVerifyPassword"
            __ctrl.ToolTip = "Verify your new password."
            __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorVerifyPassword() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            Me.RequiredFieldValidatorVerifyPassword = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RequiredFieldValidatorVerifyPassword"
            __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxVerifyPassword"
            __ctrl.ValidationGroup = "ChangePassword"
            __ctrl.ErrorMessage = "Verify your new password."
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCompareValidatorVerifyPassword() As Global.TCAdmin.SDK.Web.UI.CompareValidator
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CompareValidator = New Global.TCAdmin.SDK.Web.UI.CompareValidator()
            Me.CompareValidatorVerifyPassword = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CompareValidatorVerifyPassword"
            __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            __ctrl.ControlToValidate = "TextBoxVerifyPassword"
            __ctrl.ControlToCompare = "TextBoxNewPassword"
            __ctrl.ValidationGroup = "ChangePassword"
            __ctrl.ErrorMessage = "Both passwords should be identical."
            __ctrl.Operator = Global.System.Web.UI.WebControls.ValidationCompareOperator.Equal
            __ctrl.SetFocusOnError = True
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelChangePassword() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelChangePassword = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelChangePassword"
            Dim labelCurrentPasswordControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim compareValidatorVerifyPasswordControl As Global.TCAdmin.SDK.Web.UI.CompareValidator
            Dim textBoxCurrentPasswordControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim validatorCurrentPasswordControl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim labelNewPasswordControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxNewPasswordControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim validatorNewPasswordControl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim labelVerifyPasswordControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxVerifyPasswordControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim validatorVerifyPasswordControl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2177, 311, True))
            labelCurrentPasswordControl = Me.__BuildControlLabelCurrentPassword()
            __parser.AddParsedSubObject(labelCurrentPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxCurrentPasswordControl = Me.__BuildControlTextBoxCurrentPassword()
            __parser.AddParsedSubObject(textBoxCurrentPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            validatorCurrentPasswordControl = Me.__BuildControlRequiredFieldValidatorCurrentPassword()
            __parser.AddParsedSubObject(validatorCurrentPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            labelNewPasswordControl = Me.__BuildControlLabelNewPassword()
            __parser.AddParsedSubObject(labelNewPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxNewPasswordControl = Me.__BuildControlTextBoxNewPassword()
            __parser.AddParsedSubObject(textBoxNewPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
            validatorNewPasswordControl = Me.__BuildControlRequiredFieldValidatorNewPassword()
            __parser.AddParsedSubObject(validatorNewPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            labelVerifyPasswordControl = Me.__BuildControlLabelVerifyPassword()
            __parser.AddParsedSubObject(labelVerifyPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxVerifyPasswordControl = Me.__BuildControlTextBoxVerifyPassword()
            __parser.AddParsedSubObject(textBoxVerifyPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""Validator"">" & vbCrLf & "                            "))
            validatorVerifyPasswordControl = Me.__BuildControlRequiredFieldValidatorVerifyPassword()
            __parser.AddParsedSubObject(validatorVerifyPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
            compareValidatorVerifyPasswordControl = Me.__BuildControlCompareValidatorVerifyPassword()
            __parser.AddParsedSubObject(compareValidatorVerifyPasswordControl)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2488, 259, True))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewChangePasswordInformation() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewChangePasswordInformation = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewChangePasswordInformation"
            __ctrl.Selected = True
            Dim tabToolBarControl As interface_base_usercontrols_tabtoolbar_ascx
            Dim panelControl As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            tabToolBarControl = Me.__BuildControlTabToolBar1()
            __parser.AddParsedSubObject(tabToolBarControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            panelControl = Me.__BuildControlPanelChangePassword()
            __parser.AddParsedSubObject(panelControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar2() As interface_base_usercontrols_tabtoolbar_ascx
            Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar2 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TabToolBar2"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableTwoStep() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnableTwoStep = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxEnableTwoStep"
            __ctrl.Text = "Enable two-step verification"
            __ctrl.AutoPostBack = True
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableTwoStepFtp() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxEnableTwoStepFtp = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxEnableTwoStepFtp"
            __ctrl.Text = "Enable two-step verification for FTP connections"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxTwoStepFtpSkipIfKnown() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxTwoStepFtpSkipIfKnown = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxTwoStepFtpSkipIfKnown"
            __ctrl.Text = "Disable two-step for FTP if IP was used to log in to the control panel"
            __ctrl.ToolTip = "Disables two-step verification for FTP if the IP matches the one used to log in to the control panel."
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTwoStepFtpHelp() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTwoStepFtpHelp = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.EnableViewState = False
            __ctrl.ID = "LabelTwoStepFtpHelp"
            __ctrl.Text = "To log in to the FTP server set the password in your FTP client to: <b>YourPassword#GeneratedToken</b>"
            __ctrl.HtmlEncode = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelKey() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelKey = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelKey"
            __ctrl.Text = "Verification Key:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelKeyDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelKeyDisplay = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelKeyDisplay"
            __ctrl.Text = " "
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImageBarcode() As Global.TCAdmin.SDK.Web.UI.Image
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Image = New Global.TCAdmin.SDK.Web.UI.Image()
            Me.ImageBarcode = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "ImageBarcode"
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelVerificationKeyHelp() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelVerificationKeyHelp = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.EnableViewState = False
            __ctrl.ID = "LabelVerificationKeyHelp"
            __ctrl.Text = "Use the verification key or scan the QR-Code with <b>Google Authenticator</b> or other OTP software/hardware."
            __ctrl.HtmlEncode = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelVerifyToken() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelVerifyToken = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelVerifyToken"
            __ctrl.Text = "Generated Token:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxVerifyToken() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxVerifyToken = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxVerifyToken"
            __ctrl.ToolTip = "Enter the generated token to confirm that your authentication software is configured correctly."
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderAuthenticationKey() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            Me.PlaceHolderAuthenticationKey = __ctrl
            __ctrl.ID = "PlaceHolderAuthenticationKey"
            Dim checkBoxEnableTwoStepFtpControl, checkBoxSkipIfKnownControl As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim labelFtpHelpControl, labelKeyControl, labelKeyDisplayControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim imageBarcodeControl As Global.TCAdmin.SDK.Web.UI.Image
            Dim labelKeyHelpControl, labelVerifyTokenControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim textBoxVerifyTokenControl As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            checkBoxEnableTwoStepFtpControl = Me.__BuildControlCheckBoxEnableTwoStepFtp()
            __parser.AddParsedSubObject(checkBoxEnableTwoStepFtpControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            checkBoxSkipIfKnownControl = Me.__BuildControlCheckBoxTwoStepFtpSkipIfKnown()
            __parser.AddParsedSubObject(checkBoxSkipIfKnownControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <div class=""StaticValidator"">"))
            labelFtpHelpControl = Me.__BuildControlLabelTwoStepFtpHelp()
            __parser.AddParsedSubObject(labelFtpHelpControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            labelKeyControl = Me.__BuildControlLabelKey()
            __parser.AddParsedSubObject(labelKeyControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            labelKeyDisplayControl = Me.__BuildControlLabelKeyDisplay()
            __parser.AddParsedSubObject(labelKeyDisplayControl)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2747, 262, True))
            imageBarcodeControl = Me.__BuildControlImageBarcode()
            __parser.AddParsedSubObject(imageBarcodeControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</p>" & vbCrLf & "                        <div class=""StaticValidator"">"))
            labelKeyHelpControl = Me.__BuildControlLabelVerificationKeyHelp()
            __parser.AddParsedSubObject(labelKeyHelpControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
            labelVerifyTokenControl = Me.__BuildControlLabelVerifyToken()
            __parser.AddParsedSubObject(labelVerifyTokenControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
            textBoxVerifyTokenControl = Me.__BuildControlTextBoxVerifyToken()
            __parser.AddParsedSubObject(textBoxVerifyTokenControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelTwoStep() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelTwoStep = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelTwoStep"
            Dim checkBoxControl As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim placeHolderControl As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3009, 383, True))
            checkBoxControl = Me.__BuildControlCheckBoxEnableTwoStep()
            __parser.AddParsedSubObject(checkBoxControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf))
            placeHolderControl = Me.__BuildControlPlaceHolderAuthenticationKey()
            __parser.AddParsedSubObject(placeHolderControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </table>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewChangeTwoStepVerification() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewChangeTwoStepVerification = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewChangeTwoStepVerification"
            Dim tabToolBarControl As interface_base_usercontrols_tabtoolbar_ascx
            Dim panelControl As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            tabToolBarControl = Me.__BuildControlTabToolBar2()
            __parser.AddParsedSubObject(tabToolBarControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
            panelControl = Me.__BuildControlPanelTwoStep()
            __parser.AddParsedSubObject(panelControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageChangePasswordDetails() As Global.Telerik.Web.UI.RadMultiPage
            Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage = New Global.Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageChangePasswordDetails = __ctrl
            __ctrl.SkinID = "RadMultiPage"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadMultiPageChangePasswordDetails"
            __ctrl.SelectedIndex = 0
            Dim pageViewPasswordControl, pageViewTwoStepControl As Global.Telerik.Web.UI.RadPageView
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            pageViewPasswordControl = Me.__BuildControlPageViewChangePasswordInformation()
            __parser.AddParsedSubObject(pageViewPasswordControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
            pageViewTwoStepControl = Me.__BuildControlPageViewChangeTwoStepVerification()
            __parser.AddParsedSubObject(pageViewTwoStepControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = __ctrl
            __ctrl.SkinID = "Panel"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PanelContainer"
            __ctrl.IsHeaderContainer = True
            Dim tabStripControl As Global.Telerik.Web.UI.RadTabStrip
            Dim multiPageControl As Global.Telerik.Web.UI.RadMultiPage
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStripControl = Me.__BuildControlRadTabStripChangePasswordDetails()
            __parser.AddParsedSubObject(tabStripControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            multiPageControl = Me.__BuildControlRadMultiPageChangePasswordDetails()
            __parser.AddParsedSubObject(multiPageControl)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return __ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_changepassword_ascx)
            Dim panelContainerControl As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(panelContainerControl)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
