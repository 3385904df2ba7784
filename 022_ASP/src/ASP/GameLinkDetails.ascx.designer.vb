Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_gamelinkdetails_ascx
        Inherits Global.Web.GameHosting.GameLinkDetails

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameLinkDetails.ascx"
        End Sub

        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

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
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelName = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelName"
            ctrl.EnableViewState = False
            ctrl.Text = "Name:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxName = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxName"
            ctrl.MaxLength = 255
            ctrl.ToolTip = "The name of your custom link."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorTextBox() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorTextBox = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorTextBox"
            ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxName"
            ctrl.ValidationGroup = "Link"
            ctrl.ErrorMessage = "The link's name is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelDescription = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDescription"
            ctrl.EnableViewState = False
            ctrl.Text = "Description:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDescription() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDescription = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxDescription"
            ctrl.DefaultFocus = True
            ctrl.MaxLength = 255
            ctrl.ToolTip = "The tooltip shown when the user places the mouse pointer over the link."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorDescription() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorDescription = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorDescription"
            ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ControlToValidate = "TextBoxDescription"
            ctrl.ValidationGroup = "Link"
            ctrl.ErrorMessage = "The link's description is required."
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTemplateVariables() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelTemplateVariables = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTemplateVariables"
            ctrl.EnableViewState = False
            ctrl.Text = "Variables:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlVariables1() As interface_base_usercontrols_objectselection_variables_ascx
            Dim ctrl As New interface_base_usercontrols_objectselection_variables_ascx()
            Variables1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "Variables1"
            ctrl.ToolTip = "The variables available for this URL."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkInsertTemplate() As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
            HyperLinkInsertTemplate = ctrl
            ctrl.SkinID = "HyperLinkCommand"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkInsertTemplate"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("[ Insert ]"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelUrl() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelUrl = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelUrl"
            ctrl.Text = "Url:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxUrl = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxUrl"
            ctrl.MaxLength = 1024
            ctrl.ToolTip = "This link's url."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelImageUrl() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelImageUrl = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelImageUrl"
            ctrl.EnableViewState = False
            ctrl.Text = "Icon URL:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxImageUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxImageUrl = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxImageUrl"
            ctrl.MaxLength = 1024
            ctrl.ToolTip = "The url to the icon's image. The image's size should be 64x64 pixels. If the url is not specified the default icon will be used."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidatorIconUrl() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
            RegularExpressionValidatorIconUrl = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RegularExpressionValidatorIconUrl"
            ctrl.ControlToValidate = "TextBoxImageUrl"
            ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ctrl.ValidationExpression = "(http:\/\/|https:\/\/|\/|~\/)(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
            ctrl.ValidationGroup = "Link"
            ctrl.ErrorMessage = "The icon url is not valid."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxNewWindow() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxNewWindow = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxNewWindow"
            ctrl.Text = "Open in a new window"
            ctrl.ToolTip = "Check if the link should open in a new window."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxIframe() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxIframe = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxIframe"
            ctrl.Text = "Open in iframe"
            ctrl.ToolTip = "Check if you want to open the link inside an iframe."
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelGeneralContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelGeneralContainer = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelGeneralContainer"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <table class=""TCAdmin_Panel"" cellspacing=""0"" width=""100%"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlLabelName())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlTextBoxName())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
            parser.AddParsedSubObject(__BuildControlRequiredFieldValidatorTextBox())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlLabelDescription())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlTextBoxDescription())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
            parser.AddParsedSubObject(__BuildControlRequiredFieldValidatorDescription())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlLabelTemplateVariables())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"" style=""width: 100%"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlVariables1())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlHyperLinkInsertTemplate())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlLabelUrl())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlTextBoxUrl())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlLabelImageUrl())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlTextBoxImageUrl())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
            parser.AddParsedSubObject(__BuildControlRegularExpressionValidatorIconUrl())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div></td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">                        " & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlCheckBoxNewWindow())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">                        " & vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(__BuildControlCheckBoxIframe())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ctrl.IsHeaderContainer = True
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "        "))
            parser.AddParsedSubObject(__BuildControlTabToolBar1())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlPanelGeneralContainer())
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamelinkdetails_ascx)
            Dim container As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(container)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
