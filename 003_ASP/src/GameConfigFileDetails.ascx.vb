' Builds, once per instance, the server-control tree of the configuration-file details user
' control. The tree is a header panel holding a two-tab strip and a tab toolbar, a multipage with
' a general-information page and a template page, an Ajax manager proxy, and a script block.
' FrameworkInitialize points the control at a string resource that the constructor reads once per
' application domain, then runs __BuildControlTree. That call fans out to nested builder
' functions; each creates one control, stores it in the matching member, applies skin and
' properties, and adds its own children through IParserAccessor. Because markup between controls
' is added as literals in call order, the sequence of AddParsedSubObject calls is the sequence of
' rendered HTML. Tabs, pages, the multipage and the validator find each other by ID strings, so
' those strings must stay in step.
Imports System.Web.UI

Namespace ASP

    ''' <summary>
    ''' Extends the GameConfigFileDetails code-behind with the declarative layout, so logic in the
    ''' base class works on controls created here.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_gameconfigfiledetails_ascx
        Inherits Global.Web.GameHosting.GameConfigFileDetails

        ''' <summary>
        ''' Shared across every instance in the application domain; set only after the resource
        ''' pointer is stored, so later constructions skip the read.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Pointer returned by ReadStringResource, shared by all instances; FrameworkInitialize
        ''' hands it to the base so CreateResourceBasedLiteralControl can slice markup out of it by
        ''' offset and length.
        ''' </summary>
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Gives the base TemplateControl the control's own location, against which it resolves
            ' app-relative URLs, rather than the hosting page's.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameConfigFileDetails.ascx"
            If Not __initialized Then
                ' Only the first constructed instance reaches this read; every later instance
                ' reuses the stored pointer.
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Casts the request's profile to DefaultProfile; a profile object of another type makes
        ''' CType throw InvalidCastException.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off name-based wiring of Page_Load-style methods, so handlers in
        ''' the base class fire only if hooked explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Casts the running HttpApplication to global_asax; any other application type makes the
        ''' cast throw.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
            ' The proxy is added first under the user control and gets only an ID, with no skin
            ' applied.
            Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
            RadAjaxManager1 = ctrl
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabConfigFileInfo() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            TabConfigFileInfo = ctrl
            ' The skin is applied before Text and PageViewID are set, so the explicit values below
            ' override anything the stylesheet skin supplies.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.Text = "General Information"
            ' Must equal the ID given to the information page view, or selecting this tab shows no
            ' page.
            ctrl.PageViewID = "PageViewConfigurationFileInformation"
            ' The tab's ID goes through IAttributeAccessor as a plain attribute instead of a
            ' Control.ID assignment.
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabConfigFileInfo")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabConfigFileTemplate() As Global.Telerik.Web.UI.RadTab
            Dim ctrl As New Global.Telerik.Web.UI.RadTab()
            TabConfigFileTemplate = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabConfigFileTemplate")
            ctrl.Text = "Template"
            ' Must equal the ID given to the template page view.
            ctrl.PageViewID = "PageViewTemplate"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTabs(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
            ' Adding order sets tab indexes: information is index 0, template is index 1, which is
            ' what the strip's SelectedIndex of 0 refers to.
            Dim infoTab As Global.Telerik.Web.UI.RadTab = __BuildControlTabConfigFileInfo()
            __ctrl.Add(infoTab)
            Dim templateTab As Global.Telerik.Web.UI.RadTab = __BuildControlTabConfigFileTemplate()
            __ctrl.Add(templateTab)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripConfigFileDetails() As Global.Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
            RadTabStripConfigFileDetails = ctrl
            ' SkinID is set before ApplyStyleSheetSkin because the skin to apply is looked up by
            ' that ID; setting it afterwards would leave the default skin in place.
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripConfigFileDetails"
            ' Links the strip to the multipage by ID, so choosing tab n shows page view n of that
            ' multipage.
            ctrl.MultiPageID = "RadMultiPageConfigurationFileDetails"
            ctrl.SelectedIndex = 0
            ' Same group name as the relative-path validator, tying the strip to that validator's
            ' group.
            ctrl.ValidationGroup = "ConfigFile"
            __BuildControlTabs(ctrl.Tabs)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = ctrl
            ' Created with New rather than LoadControl, so the nested user control must be
            ' initialised against the page to build its own tree.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelRelativePath() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelRelativePath = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelRelativePath"
            ctrl.Text = "Relative Path:"
            ' The label text is fixed markup, so it is kept out of view state; text assigned at
            ' runtime would have to be reassigned on every request.
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxRelativePath() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxRelativePath = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxRelativePath"
            ' Caps browser input at 255 characters; this limit alone is not enforced on the
            ' server.
            ctrl.MaxLength = 255
            ctrl.DefaultFocus = True
            ctrl.ToolTip = "The relative path to this config file. Include the file name."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorRelativePath() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorRelativePath = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RequiredFieldValidatorRelativePath"
            ' Dynamic display reserves no space in the layout until the validator actually fails.
            ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            ' Resolved by ID within the same naming container, so it must match the relative-path
            ' text box ID exactly or validation throws at runtime.
            ctrl.ControlToValidate = "TextBoxRelativePath"
            ctrl.ValidationGroup = "ConfigFile"
            ctrl.ErrorMessage = "The file's relative path is required."
            ' On failure the browser moves focus to the relative-path box, which sits on the first
            ' tab.
            ctrl.SetFocusOnError = True
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDescription() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelDescription = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDescription"
            ' Not kept in view state, for the same reason as the relative-path label.
            ctrl.EnableViewState = False
            ctrl.Text = "Description:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDescription() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDescription = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxDescription"
            ' Same 255-character browser cap as the relative-path box.
            ctrl.MaxLength = 255
            ctrl.ToolTip = "A description for this config file."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelViewOrder() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelViewOrder = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelViewOrder"
            ctrl.EnableViewState = False
            ctrl.Text = "View Order:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxViewOrder() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxViewOrder = ctrl
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxViewOrder"
            ' Starts at 0 as a nullable Double, so an untouched field yields a view order of zero
            ' instead of no value.
            ctrl.Value = New Nullable(Of Double)(0.0)
            ctrl.ToolTip = "Set the order in which the config file is shown. Config files that have the same view order will be ordered by relative path."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableConfigurationEditor() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxEnableConfigurationEditor = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxEnableConfigurationEditor"
            ctrl.Text = "Enable the configuration editor"
            ' The tooltip text is shown to users only; enabling the checkbox does not by itself
            ' create an editor.
            ctrl.ToolTip = "Specify if the configuration editor will be available for this file. To create the editor select the Configuration Editor icon."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxReadValues() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxReadValues = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxReadValues"
            ctrl.Text = "Read variable values from file"
            ' Tooltip only; the checkbox does not itself check format compatibility.
            ctrl.ToolTip = "Specify if the variables will be read back from the file. That way the user can edit the files manually or with the configuration editor. Not all item types or file formats are compatible."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxHideFilePath() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxHideFilePath = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxHideFilePath"
            ctrl.Text = "Hide file path"
            ctrl.ToolTip = "Specify if the file's path should be hidden. If checked only the file name will be shown."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            Dim ctrl As New interface_base_usercontrols_recordinformation_ascx()
            ' Another nested user control, initialised the same way as the tab toolbar.
            RecordInformation1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "RecordInformation1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelInfoContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            ' No SkinID is set, so ApplyStyleSheetSkin uses the default skin for the panel type.
            PanelInfoContainer = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelInfoContainer"
            Dim labelRelative As Global.TCAdmin.SDK.Web.UI.Label
            Dim checkHidePath As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim recordInfo As interface_base_usercontrols_recordinformation_ascx
            Dim textRelative As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim validatorRelative As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim labelDesc As Global.TCAdmin.SDK.Web.UI.Label
            Dim textDesc As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim labelOrder As Global.TCAdmin.SDK.Web.UI.Label
            Dim numericOrder As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim checkEditor, checkRead As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = ctrl
            ' Takes 279 characters from the shared resource at offset 584, flagged as ASCII-only;
            ' this is the markup before the first label, which later literals close with cell, row
            ' and finally table end tags.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(584, 279, True))
            labelRelative = __BuildControlLabelRelativePath()
            parser.AddParsedSubObject(labelRelative)
            ' Literal strings keep the source indentation and line breaks so the rendered HTML
            ' matches the declarative layout.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            textRelative = __BuildControlTextBoxRelativePath()
            parser.AddParsedSubObject(textRelative)
            ' The validator is wrapped in a div with the Validator class; the closing tag follows
            ' it in the next literal.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
            validatorRelative = __BuildControlRequiredFieldValidatorRelativePath()
            parser.AddParsedSubObject(validatorRelative)
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            labelDesc = __BuildControlLabelDescription()
            parser.AddParsedSubObject(labelDesc)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            textDesc = __BuildControlTextBoxDescription()
            parser.AddParsedSubObject(textDesc)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            labelOrder = __BuildControlLabelViewOrder()
            parser.AddParsedSubObject(labelOrder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            numericOrder = __BuildControlNumericTextBoxViewOrder()
            parser.AddParsedSubObject(numericOrder)
            ' Checkbox rows use an empty FieldName cell, so each checkbox lines up under the value
            ' column.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            checkEditor = __BuildControlCheckBoxEnableConfigurationEditor()
            parser.AddParsedSubObject(checkEditor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            checkRead = __BuildControlCheckBoxReadValues()
            parser.AddParsedSubObject(checkRead)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
            checkHidePath = __BuildControlCheckBoxHideFilePath()
            parser.AddParsedSubObject(checkHidePath)
            ' Closes the last checkbox row and leaves the record-information control between rows,
            ' outside any table cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
            recordInfo = __BuildControlRecordInformation1()
            parser.AddParsedSubObject(recordInfo)
            ' A two-column spacer row ends the table opened by the resource literal at the top of
            ' this panel.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewConfigurationFileInformation() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            ' Becomes page view index 0 in the multipage, matching the information tab.
            PageViewConfigurationFileInformation = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewConfigurationFileInformation"
            Dim infoPanel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = ctrl
            ' Whitespace literals around the panel only preserve formatting; they render as text
            ' nodes.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            infoPanel = __BuildControlPanelInfoContainer()
            parser.AddParsedSubObject(infoPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelTemplateVariables() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelTemplateVariables = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTemplateVariables"
            ' Fixed caption, kept out of view state like the other labels.
            ctrl.EnableViewState = False
            ctrl.Text = "Variables:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlVariables1() As interface_base_usercontrols_objectselection_variables_ascx
            Dim ctrl As New interface_base_usercontrols_objectselection_variables_ascx()
            Variables1 = ctrl
            ' The variables selector is a nested user control and needs the same page
            ' initialisation as the others.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "Variables1"
            ctrl.ToolTip = "The variables available for this template."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkInsertTemplate() As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
            HyperLinkInsertTemplate = ctrl
            ctrl.SkinID = "HyperLinkCommand"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "HyperLinkInsertTemplate"
            Dim parser As IParserAccessor = ctrl
            ' The link's visible text comes from a parsed literal child rather than from its Text
            ' property.
            parser.AddParsedSubObject(New LiteralControl("[ Insert ]"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCodeEditor1() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            CodeEditor1 = ctrl
            ctrl.SkinID = "TextAreaLargeScript"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CodeEditor1"
            ' MultiLine makes the text box render as a textarea.
            ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTemplate() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            ' Becomes page view index 1, matching the template tab.
            PageViewTemplate = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewTemplate"
            ' The style attribute goes through IAttributeAccessor, so it is rendered as written on
            ' the page view element.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "overflow:hidden;")
            Dim labelVariables As Global.TCAdmin.SDK.Web.UI.Label
            Dim variablesControl As interface_base_usercontrols_objectselection_variables_ascx
            Dim insertLink As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim codeEditor As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim parser As IParserAccessor = ctrl
            ' Takes 302 characters from the shared resource at offset 863, again ASCII-only; this
            ' is the markup before the variables label, closed by the table end tag further down.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(863, 302, True))
            labelVariables = __BuildControlLabelTemplateVariables()
            parser.AddParsedSubObject(labelVariables)
            ' The value cell is given width 100% so the variables selector and insert link take up
            ' the rest of the row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"" style=""width: 100%"">" & vbCrLf & "                    "))
            variablesControl = __BuildControlVariables1()
            parser.AddParsedSubObject(variablesControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            insertLink = __BuildControlHyperLinkInsertTemplate()
            parser.AddParsedSubObject(insertLink)
            ' The code editor's cell spans both columns, so the editor sits below the variables
            ' row at full width.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""Centered TCAdmin_Padding TCAdmin_MaxSize Top"" colspan=""2"">" & vbCrLf & "                    "))
            codeEditor = __BuildControlCodeEditor1()
            parser.AddParsedSubObject(codeEditor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageConfigurationFileDetails() As Global.Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
            RadMultiPageConfigurationFileDetails = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageConfigurationFileDetails"
            ' Starts on page 0, agreeing with the tab strip's SelectedIndex so the first render
            ' shows the information tab and its page together.
            ctrl.SelectedIndex = 0
            Dim infoView, templateView As Global.Telerik.Web.UI.RadPageView
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            ' The information page is added before the template page; their positions are the
            ' indexes the tabs map to.
            infoView = __BuildControlPageViewConfigurationFileInformation()
            parser.AddParsedSubObject(infoView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            templateView = __BuildControlPageViewTemplate()
            parser.AddParsedSubObject(templateView)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ' Set after the skin is applied, so the skin cannot override it.
            ctrl.IsHeaderContainer = True
            Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
            Dim parser As IParserAccessor = ctrl
            ' Strip and toolbar share one div; its closing tag opens the second div that holds the
            ' multipage.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStrip = __BuildControlRadTabStripConfigFileDetails()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            toolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            ' The multipage sits in a div styled display:block, kept apart from the header strip.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
            multiPage = __BuildControlRadMultiPageConfigurationFileDetails()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
            Dim ctrl As New Global.Telerik.Web.UI.RadScriptBlock()
            RadScriptBlock1 = ctrl
            ctrl.ID = "RadScriptBlock1"
            ' Rendering of the script block goes to the delegate below instead of to child
            ' controls; the block has no children of its own.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadScriptBlock1))
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes a scriptTabSelected function that passes the code editor's client ID to
        ''' TCAdmin.LayoutManager.fixTableBodyHeight. The ID is read at render time, so it reflects
        ''' the final naming-container path; for example, inside a container named Ctl it could
        ''' render as Ctl_CodeEditor1. The editor has to be built before rendering, which the tree
        ''' build guarantees.
        ''' </summary>
        Private Sub __RenderRadScriptBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function scriptTabSelected() {" & vbCrLf & "        TCAdmin.LayoutManager.fixTableBodyHeight('")
            __w.Write(CodeEditor1.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gameconfigfiledetails_ascx)
            ' Children go onto the user control in order: proxy, panel container, script block.
            ' The script block renders last, after the editor it refers to.
            Dim ajaxProxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManager1()
            Dim container As Global.TCAdmin.SDK.Web.UI.Panel
            Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(ajaxProxy)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            container = __BuildControlPanelContainer()
            parser.AddParsedSubObject(container)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            scriptBlock = __BuildControlRadScriptBlock1()
            parser.AddParsedSubObject(scriptBlock)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialisation runs first, then the resource pointer is set, because the
            ' resource-based literals in the information and template pages read from it while the
            ' tree is built.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            ' Builds the whole tree into this instance; each call to FrameworkInitialize creates a
            ' fresh set of controls and reassigns every member.
            __BuildControlTree(Me)
        End Sub

    End Class

End Namespace
