' Builds the password recovery form as a user control derived from Web.Base.PasswordRecovery1,
' filling each inherited control field as the child is created. FrameworkInitialize sets the
' shared string resource pointer and then calls __BuildControlTree, which nests everything inside
' PanelPasswordRecovery. That panel holds a title label, a username-or-email row, three
' placeholders that start hidden (built-in captcha, reCAPTCHA, verification code), a button panel
' and a message control. Static markup comes from inline literal strings or from four consecutive
' slices of the string resource. Both required-field validators and the Recover button share the
' Recovery validation group.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_passwordrecovery_ascx
        Inherits Web.Base.PasswordRecovery1

        ''' <summary>
        ''' Shared by every instance. The constructor fills __stringResource once, and
        ''' FrameworkInitialize hands it to each instance before any resource-based literal is
        ''' created.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/PasswordRecovery.ascx"
            ' Only the first construction reads the resource; later ones reuse the cached object.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' This property and ApplicationInstance both cast directly, so they throw
        ''' InvalidCastException if the context holds a different profile or application type.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False disables wiring handlers by method name, so page events in the base
        ''' class must be hooked up explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelLoginTitle() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            ' Each builder first stores the control in the inherited field so the base class can
            ' reach it. It then sets SkinID and applies the skin before ID and Text, so values
            ' assigned afterwards override anything the skin sets.
            LabelLoginTitle = ctrl
            ctrl.SkinID = "TableHeaderLabel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelLoginTitle"
            ctrl.Text = "Password Recovery"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelUserId() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelUserId = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelUserId"
            ctrl.Text = "Username or Email:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxUserIdOrEmail() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxUserIdOrEmail = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxUserIdOrEmail"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorUserIdOrPassword() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorUserIdOrPassword = ctrl
            ' No SkinID is given here, so ApplyStyleSheetSkin applies only the theme's default
            ' skin for this control type, if there is one.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorUserIdOrPassword"
            ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ' ControlToValidate names the text box by its ID string, so renaming
            ' TextBoxUserIdOrEmail's ID means changing this string too. Dynamic display takes no
            ' space until the error appears, and SetFocusOnError moves focus to the empty box.
            ctrl.ControlToValidate = "TextBoxUserIdOrEmail"
            ' Shares the Recovery group with the verify-code validator and ButtonRecoverPassword,
            ' so a Recover click checks both fields. A validator inside a hidden placeholder is
            ' itself not visible and counts as valid.
            ctrl.ValidationGroup = "Recovery"
            ctrl.ErrorMessage = "The username or email is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderBuiltInCaptchaImage() As TCAdmin.SDK.Web.UI.PlaceHolder
            ' Built with no children, so anything shown in this image slot has to be added to it
            ' at run time.
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderBuiltInCaptchaImage = ctrl
            ctrl.ID = "PlaceHolderBuiltInCaptchaImage"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelBuiltInCaptchaCode() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelBuiltInCaptchaCode = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelBuiltInCaptchaCode"
            ctrl.Text = "Code:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxBuiltInCaptchaCode() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxBuiltInCaptchaCode = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxBuiltInCaptchaCode"
            ' Set through IAttributeAccessor, so it is written as a plain HTML attribute on the
            ' rendered input, asking browsers not to offer earlier entries for the code.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderBuiltInCaptcha() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderBuiltInCaptcha = ctrl
            ctrl.ID = "PlaceHolderBuiltInCaptcha"
            ' Starts hidden, so neither of its two table rows renders until Visible is set to
            ' True. The literals open and close those rows around the image slot, the label and
            ' the code box, so their order must stay matched.
            ctrl.Visible = False
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName""></td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlPlaceHolderBuiltInCaptchaImage())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlLabelBuiltInCaptchaCode())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlTextBoxBuiltInCaptchaCode())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrecaptcha() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            recaptcha = ctrl
            ' Attributes set this way are written unchanged on the rendered div. The g-recaptcha
            ' class is what the reCAPTCHA script, emitted by the literal in PlaceHolderReCaptcha,
            ' looks for when placing its widget.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "g-recaptcha")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-sitekey", "")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline-block;")
            ctrl.ID = "recaptcha"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderReCaptcha() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderReCaptcha = ctrl
            ctrl.ID = "PlaceHolderReCaptcha"
            ' Hidden by default. Because the script tag is part of this placeholder's literal, it
            ' is emitted only when the placeholder is made visible.
            ctrl.Visible = False
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td colspan=""2"" class=""Centered"">" & vbCrLf & "                                <script src='https://www.google.com/recaptcha/api.js'></script>" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlrecaptcha())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderPasswordRecovery() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderPasswordRecovery = ctrl
            ctrl.ID = "PlaceHolderPasswordRecovery"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' Children are added in render order. The literals open a row, split it into name and
            ' value cells, and close it after the validator, so moving a control across them
            ' breaks the table markup.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlLabelUserId())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlTextBoxUserIdOrEmail())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Validator"">"))
            parser.AddParsedSubObject(__BuildControlRequiredFieldValidatorUserIdOrPassword())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            ' Both captcha placeholders are nested in this one, so hiding
            ' PlaceHolderPasswordRecovery also hides them, whatever their own Visible values are.
            parser.AddParsedSubObject(__BuildControlPlaceHolderBuiltInCaptcha())
            parser.AddParsedSubObject(__BuildControlPlaceHolderReCaptcha())
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelVerifyCode() As TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
            LabelVerifyCode = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelVerifyCode"
            ctrl.Text = "Code:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxVerifyCode() As TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxVerifyCode = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxVerifyCode"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorVerifyCode() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorVerifyCode = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorVerifyCode"
            ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ' Bound by ID string to TextBoxVerifyCode, so the two IDs must change together.
            ctrl.ControlToValidate = "TextBoxVerifyCode"
            ctrl.ValidationGroup = "Recovery"
            ctrl.ErrorMessage = "The verification code is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderVerifyCode() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderVerifyCode = ctrl
            ctrl.ID = "PlaceHolderVerifyCode"
            ' Starts hidden. While it stays hidden, its required-field validator does not block
            ' the Recovery group.
            ctrl.Visible = False
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlLabelVerifyCode())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlTextBoxVerifyCode())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class=""Validator"">"))
            parser.AddParsedSubObject(__BuildControlRequiredFieldValidatorVerifyCode())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonRecoverPassword() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonRecoverPassword = ctrl
            ctrl.SkinID = "NormalButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonRecoverPassword"
            ctrl.Text = "Recover"
            ctrl.DefaultButton = True
            ' The button validates only the Recovery group. ButtonCancel sets no group, so it does
            ' not run these two validators.
            ctrl.ValidationGroup = "Recovery"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonCancel() As TCAdmin.SDK.Web.UI.Button
            Dim ctrl As New TCAdmin.SDK.Web.UI.Button()
            ButtonCancel = ctrl
            ctrl.SkinID = "CancelButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "ButtonCancel"
            ctrl.Text = "Return"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelRecoveryButton() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
            PanelRecoveryButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelRecoveryButton"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' The whitespace literals keep a gap between the two buttons when rendered.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlButtonRecoverPassword())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlButtonCancel())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMessage1() As TCAdmin.SDK.Web.UI.Message
            Dim ctrl As New TCAdmin.SDK.Web.UI.Message()
            Message1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "Message1"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' The message control gets only a whitespace literal as its child.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelPasswordRecovery() As TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
            PanelPasswordRecovery = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelPasswordRecovery"
            ' Assigned after the skin is applied, so this class overrides any CssClass the skin
            ' supplies.
            ctrl.CssClass = "TCAdmin_LoginContainer"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' This inline literal opens the outer table and header row. The remaining static
            ' markup of the panel comes from resource slices placed between the child controls.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <table border=""0"" width=""350"" cellpadding=""0"" cellspacing=""0"" align=""center"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""HeaderPanelLeft""></td>" & vbCrLf & "                <td class=""HeaderPanel"">"))
            parser.AddParsedSubObject(__BuildControlLabelLoginTitle())
            ' Each resource-based literal takes a slice of the cached string resource by offset
            ' and length. The slices are contiguous: 0+440 ends at 440, 440+267=707, 707+333=1040,
            ' and 1040+298 ends at 1338. Any change to the resource must keep these numbers in
            ' step.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 440, True))
            parser.AddParsedSubObject(__BuildControlPlaceHolderPasswordRecovery())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            parser.AddParsedSubObject(__BuildControlPlaceHolderVerifyCode())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(440, 267, True))
            parser.AddParsedSubObject(__BuildControlPanelRecoveryButton())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(707, 333, True))
            parser.AddParsedSubObject(__BuildControlMessage1())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1040, 298, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_passwordrecovery_ascx)
            ' The panel is the only direct child of this control, so everything else renders
            ' inside it.
            Dim panel As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelPasswordRecovery()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(panel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must come before __BuildControlTree, because CreateResourceBasedLiteralControl reads
            ' through this pointer when the four resource slices are built.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub

    End Class
End Namespace
