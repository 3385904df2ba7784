Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
Public Class interface_base_usercontrols_companyinfo_ascx
    Inherits Global.Web.Base.CompanyInfo1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/CompanyInfo.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile Property.
    '''</summary>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents Property.
    '''</summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance Property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabCompanyInfo() As RadTab
        Dim tab As New RadTab()
        TabCompanyInfo = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "Company Info"
        tab.PageViewID = "PageViewCompanyInfo"
        CType(tab, IAttributeAccessor).SetAttribute("ID", "TabCompanyInfo")
        tab.Visible = False
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTabs(ByVal tabs As RadTabCollection)
        Dim tab As RadTab = __BuildControlTabCompanyInfo()
        tabs.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripCompanyInfo() As RadTabStrip
        Dim tabStrip As New RadTabStrip()
        RadTabStripCompanyInfo = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripCompanyInfo"
        tabStrip.MultiPageID = "RadMultiPageCompanyInfo"
        tabStrip.SelectedIndex = 0
        __BuildControlTabs(tabStrip.Tabs)
        Return tabStrip
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCompanyName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCompanyName = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCompanyName"
        label.Text = "Company Name:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCompanyName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCompanyName = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxCompanyName"
        textBox.MaxLength = 255
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCompanyEmail() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCompanyEmail = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCompanyEmail"
        label.Text = "Company Email:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCompanyEmail() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCompanyEmail = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxCompanyEmail"
        textBox.MaxLength = 255
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidatorCompanyEmailValid() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim validator As New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        RegularExpressionValidatorCompanyEmailValid = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RegularExpressionValidatorCompanyEmailValid"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        validator.ErrorMessage = "The company e-mail address is not valid."
        validator.ValidationExpression = "^[\w\.\-\+]+@[a-zA-Z0-9\-]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,10}){1,2}$"
        validator.ControlToValidate = "TextBoxCompanyEmail"
        validator.ValidationGroup = "CompanyInfo"
        validator.SetFocusOnError = True
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCompanyUrl() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCompanyUrl = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCompanyUrl"
        label.Text = "Company Website:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCompanyUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCompanyUrl = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxCompanyUrl"
        textBox.MaxLength = 255
        textBox.ToolTip = "Url to the company website."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidatorCompanyUrl() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim validator As New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        RegularExpressionValidatorCompanyUrl = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RegularExpressionValidatorCompanyUrl"
        validator.ControlToValidate = "TextBoxCompanyUrl"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        validator.ValidationExpression = "(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
        validator.ValidationGroup = "CompanyInfo"
        validator.ErrorMessage = "The company website url is not valid."
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCompanyLogo() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCompanyLogo = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelCompanyLogo"
        label.Text = "Company Logo:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCompanyLogo() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxCompanyLogo = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxCompanyLogo"
        textBox.MaxLength = 255
        textBox.ToolTip = "Url to the company logo."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidatorCompanyLogo() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim validator As New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        RegularExpressionValidatorCompanyLogo = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RegularExpressionValidatorCompanyLogo"
        validator.ControlToValidate = "TextBoxCompanyLogo"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        validator.ValidationExpression = "(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
        validator.ValidationGroup = "CompanyInfo"
        validator.ErrorMessage = "The url to the company logo is not valid."
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelControlPanelUrl() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelControlPanelUrl = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelControlPanelUrl"
        label.Text = "Control Panel Url:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxControlPanelUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxControlPanelUrl = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxControlPanelUrl"
        textBox.MaxLength = 255
        textBox.ToolTip = "Url to the control panel website."
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidatorControlPanelUrl() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim validator As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        RequiredFieldValidatorControlPanelUrl = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RequiredFieldValidatorControlPanelUrl"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        validator.ControlToValidate = "TextBoxControlPanelUrl"
        validator.ValidationGroup = "CompanyInfo"
        validator.ErrorMessage = "The control panel url is required."
        validator.SetFocusOnError = True
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRegularExpressionValidatorControlPanelUrl() As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim validator As New Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator()
        RegularExpressionValidatorControlPanelUrl = validator
        validator.ApplyStyleSheetSkin(Me.Page)
        validator.ID = "RegularExpressionValidatorControlPanelUrl"
        validator.ControlToValidate = "TextBoxControlPanelUrl"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        validator.ValidationExpression = "(ftp|http|https):\/\/(\w+:{0,1}\w*@)?(\S+)(:[0-9]+)?(\/|\/([\w#!:.?+=&%@!\-\/]))?"
        validator.ValidationGroup = "CompanyInfo"
        validator.ErrorMessage = "The control panel url is not valid."
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSignature() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSignature = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSignature"
        label.Text = "Email Signature:"
        label.EnableViewState = False
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolBold() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Bold"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolItalic() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Italic"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolUnderline() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Underline"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolStrikeThrough() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "StrikeThrough"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSeparator1() As EditorSeparator
        Dim separator As New EditorSeparator()
        Return separator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolJustifyLeft() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "JustifyLeft"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolJustifyCenter() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "JustifyCenter"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolJustifyRight() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "JustifyRight"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolJustifyFull() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "JustifyFull"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolJustifyNone() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "JustifyNone"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSeparator2() As EditorSeparator
        Dim separator As New EditorSeparator()
        Return separator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolIndent() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Indent"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolOutdent() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Outdent"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolInsertOrderedList() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "InsertOrderedList"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolInsertUnorderedList() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "InsertUnorderedList"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSeparator3() As EditorSeparator
        Dim separator As New EditorSeparator()
        Return separator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolForeColor() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "ForeColor"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolBackColor() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "BackColor"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlFormattingTools(ByVal tools As EditorToolBaseCollection)
        Dim bold As EditorTool = __BuildControlToolBold()
        tools.Add(bold)
        Dim italic As EditorTool = __BuildControlToolItalic()
        tools.Add(italic)
        Dim underline As EditorTool = __BuildControlToolUnderline()
        tools.Add(underline)
        Dim strikeThrough As EditorTool = __BuildControlToolStrikeThrough()
        tools.Add(strikeThrough)
        Dim separator1 As EditorSeparator = __BuildControlSeparator1()
        tools.Add(separator1)
        Dim justifyLeft As EditorTool = __BuildControlToolJustifyLeft()
        tools.Add(justifyLeft)
        Dim justifyCenter As EditorTool = __BuildControlToolJustifyCenter()
        tools.Add(justifyCenter)
        Dim justifyRight As EditorTool = __BuildControlToolJustifyRight()
        tools.Add(justifyRight)
        Dim justifyFull As EditorTool = __BuildControlToolJustifyFull()
        tools.Add(justifyFull)
        Dim justifyNone As EditorTool = __BuildControlToolJustifyNone()
        tools.Add(justifyNone)
        Dim separator2 As EditorSeparator = __BuildControlSeparator2()
        tools.Add(separator2)
        Dim indent As EditorTool = __BuildControlToolIndent()
        tools.Add(indent)
        Dim outdent As EditorTool = __BuildControlToolOutdent()
        tools.Add(outdent)
        Dim orderedList As EditorTool = __BuildControlToolInsertOrderedList()
        tools.Add(orderedList)
        Dim unorderedList As EditorTool = __BuildControlToolInsertUnorderedList()
        tools.Add(unorderedList)
        Dim separator3 As EditorSeparator = __BuildControlSeparator3()
        tools.Add(separator3)
        Dim foreColor As EditorTool = __BuildControlToolForeColor()
        tools.Add(foreColor)
        Dim backColor As EditorTool = __BuildControlToolBackColor()
        tools.Add(backColor)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFormattingGroup() As EditorToolGroup
        Dim group As New EditorToolGroup()
        __BuildControlFormattingTools(group.Tools)
        Return group
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolUndo() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Undo"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolRedo() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Redo"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlHistoryTools(ByVal tools As EditorToolBaseCollection)
        Dim undo As EditorTool = __BuildControlToolUndo()
        tools.Add(undo)
        Dim redo As EditorTool = __BuildControlToolRedo()
        tools.Add(redo)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHistoryGroup() As EditorToolGroup
        Dim group As New EditorToolGroup()
        __BuildControlHistoryTools(group.Tools)
        Return group
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolFormatBlock() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "FormatBlock"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolFontName() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "FontName"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolFontSize() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "FontSize"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlFontTools(ByVal tools As EditorToolBaseCollection)
        Dim formatBlock As EditorTool = __BuildControlToolFormatBlock()
        tools.Add(formatBlock)
        Dim fontName As EditorTool = __BuildControlToolFontName()
        tools.Add(fontName)
        Dim fontSize As EditorTool = __BuildControlToolFontSize()
        tools.Add(fontSize)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFontGroup() As EditorToolGroup
        Dim group As New EditorToolGroup()
        __BuildControlFontTools(group.Tools)
        Return group
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolInsertTable() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "InsertTable"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolInsertHorizontalRule() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "InsertHorizontalRule"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolLinkManager() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "LinkManager"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolUnlink() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Unlink"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSeparator4() As EditorSeparator
        Dim separator As New EditorSeparator()
        Return separator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolCut() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Cut"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolCopy() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Copy"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolPaste() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "Paste"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlToolPasteFromWord() As EditorTool
        Dim tool As New EditorTool()
        tool.Name = "PasteFromWord"
        Return tool
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlInsertTools(ByVal tools As EditorToolBaseCollection)
        Dim insertTable As EditorTool = __BuildControlToolInsertTable()
        tools.Add(insertTable)
        Dim horizontalRule As EditorTool = __BuildControlToolInsertHorizontalRule()
        tools.Add(horizontalRule)
        Dim linkManager As EditorTool = __BuildControlToolLinkManager()
        tools.Add(linkManager)
        Dim unlink As EditorTool = __BuildControlToolUnlink()
        tools.Add(unlink)
        Dim separator4 As EditorSeparator = __BuildControlSeparator4()
        tools.Add(separator4)
        Dim cut As EditorTool = __BuildControlToolCut()
        tools.Add(cut)
        Dim copy As EditorTool = __BuildControlToolCopy()
        tools.Add(copy)
        Dim paste As EditorTool = __BuildControlToolPaste()
        tools.Add(paste)
        Dim pasteFromWord As EditorTool = __BuildControlToolPasteFromWord()
        tools.Add(pasteFromWord)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlInsertGroup() As EditorToolGroup
        Dim group As New EditorToolGroup()
        __BuildControlInsertTools(group.Tools)
        Return group
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlToolGroups(ByVal groups As EditorToolGroupCollection)
        Dim formattingGroup As EditorToolGroup = __BuildControlFormattingGroup()
        groups.Add(formattingGroup)
        Dim historyGroup As EditorToolGroup = __BuildControlHistoryGroup()
        groups.Add(historyGroup)
        Dim fontGroup As EditorToolGroup = __BuildControlFontGroup()
        groups.Add(fontGroup)
        Dim insertGroup As EditorToolGroup = __BuildControlInsertGroup()
        groups.Add(insertGroup)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSignatureEditor() As RadEditor
        Dim editor As New RadEditor()
        editor.TemplateControl = Me
        editor.ApplyStyleSheetSkin(Me.Page)
        editor.ID = "RadEditorSignature"
        editor.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        editor.Height = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        editor.ContentAreaCssFile = "~/Interface/Base/Styles/EditorContentArea.css"
        editor.EnableResize = False
        __BuildControlToolGroups(editor.Tools)
        Return editor
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlSignatureEditorTemplate(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Dim editor As RadEditor = __BuildControlSignatureEditor()
        parser.AddParsedSubObject(editor)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSignatureEditorItem() As RadPanelItem
        Dim item As New RadPanelItem()
        item.ApplyStyleSheetSkin(Me.Page)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlSignatureEditorTemplate))
        item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlHtmlFormatItems(ByVal items As RadPanelItemCollection)
        Dim item As RadPanelItem = __BuildControlSignatureEditorItem()
        items.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHtmlFormatItem() As RadPanelItem
        Dim item As New RadPanelItem()
        item.ApplyStyleSheetSkin(Me.Page)
        item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        item.Text = "HTML Format"
        item.Expanded = True
        __BuildControlHtmlFormatItems(item.Items)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSignatureTextBox() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        textBox.TemplateControl = Me
        textBox.SkinID = "TextArea"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxSignature"
        textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        textBox.Width = New System.Web.UI.WebControls.Unit(500.0R, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Height = New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlSignatureTextBoxTemplate(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlSignatureTextBox()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSignatureTextBoxItem() As RadPanelItem
        Dim item As New RadPanelItem()
        item.ApplyStyleSheetSkin(Me.Page)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlSignatureTextBoxTemplate))
        item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlPlainTextFormatItems(ByVal items As RadPanelItemCollection)
        Dim item As RadPanelItem = __BuildControlSignatureTextBoxItem()
        items.Add(item)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlainTextFormatItem() As RadPanelItem
        Dim item As New RadPanelItem()
        item.ApplyStyleSheetSkin(Me.Page)
        item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        item.Text = "Plain Text Format"
        __BuildControlPlainTextFormatItems(item.Items)
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlSignatureItems(ByVal items As RadPanelItemCollection)
        Dim htmlItem As RadPanelItem = __BuildControlHtmlFormatItem()
        items.Add(htmlItem)
        Dim plainTextItem As RadPanelItem = __BuildControlPlainTextFormatItem()
        items.Add(plainTextItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadPanelBarSignature() As RadPanelBar
        Dim panelBar As New RadPanelBar()
        RadPanelBarSignature = panelBar
        panelBar.SkinID = "RadPanelBar"
        panelBar.ApplyStyleSheetSkin(Me.Page)
        panelBar.ID = "RadPanelBarSignature"
        panelBar.Width = New System.Web.UI.WebControls.Unit(600.0R, System.Web.UI.WebControls.UnitType.Pixel)
        panelBar.Height = New System.Web.UI.WebControls.Unit(315.0R, System.Web.UI.WebControls.UnitType.Pixel)
        panelBar.ExpandMode = PanelBarExpandMode.FullExpandedItem
        __BuildControlSignatureItems(panelBar.Items)
        Return panelBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewCompanyInfo() As RadPageView
        Dim pageView As New RadPageView()
        PageViewCompanyInfo = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewCompanyInfo"
        pageView.Selected = True
        Dim labelName As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxLogo As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim validatorLogo As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim labelPanelUrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxPanelUrl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim requiredPanelUrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim validatorPanelUrl As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim labelSignatureControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim panelBar As RadPanelBar
        Dim textBoxName As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelEmail As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxEmail As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim validatorEmail As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim labelUrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxUrl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim validatorUrl As Global.TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Dim labelLogo As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3775, 311, True))
        labelName = __BuildControlLabelCompanyName()
        parser.AddParsedSubObject(labelName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        textBoxName = __BuildControlTextBoxCompanyName()
        parser.AddParsedSubObject(textBoxName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelEmail = __BuildControlLabelCompanyEmail()
        parser.AddParsedSubObject(labelEmail)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        textBoxEmail = __BuildControlTextBoxCompanyEmail()
        parser.AddParsedSubObject(textBoxEmail)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        validatorEmail = __BuildControlRegularExpressionValidatorCompanyEmailValid()
        parser.AddParsedSubObject(validatorEmail)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelUrl = __BuildControlLabelCompanyUrl()
        parser.AddParsedSubObject(labelUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        textBoxUrl = __BuildControlTextBoxCompanyUrl()
        parser.AddParsedSubObject(textBoxUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        validatorUrl = __BuildControlRegularExpressionValidatorCompanyUrl()
        parser.AddParsedSubObject(validatorUrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelLogo = __BuildControlLabelCompanyLogo()
        parser.AddParsedSubObject(labelLogo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        textBoxLogo = __BuildControlTextBoxCompanyLogo()
        parser.AddParsedSubObject(textBoxLogo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        validatorLogo = __BuildControlRegularExpressionValidatorCompanyLogo()
        parser.AddParsedSubObject(validatorLogo)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        labelPanelUrl = __BuildControlLabelControlPanelUrl()
        parser.AddParsedSubObject(labelPanelUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        textBoxPanelUrl = __BuildControlTextBoxControlPanelUrl()
        parser.AddParsedSubObject(textBoxPanelUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        requiredPanelUrl = __BuildControlRequiredFieldValidatorControlPanelUrl()
        parser.AddParsedSubObject(requiredPanelUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        validatorPanelUrl = __BuildControlRegularExpressionValidatorControlPanelUrl()
        parser.AddParsedSubObject(validatorPanelUrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">"))
        labelSignatureControl = __BuildControlLabelSignature()
        parser.AddParsedSubObject(labelSignatureControl)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "            "))
        panelBar = __BuildControlRadPanelBarSignature()
        parser.AddParsedSubObject(panelBar)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageCompanyInfo() As RadMultiPage
        Dim multiPage As New RadMultiPage()
        RadMultiPageCompanyInfo = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageCompanyInfo"
        multiPage.SelectedIndex = 0
        Dim pageView As RadPageView
        Dim parser As IParserAccessor = multiPage
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        pageView = __BuildControlPageViewCompanyInfo()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim tabStrip As RadTabStrip
        Dim toolBar As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As RadMultiPage
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        tabStrip = __BuildControlRadTabStripCompanyInfo()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        toolBar = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        multiPage = __BuildControlRadMultiPageCompanyInfo()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal container As interface_base_usercontrols_companyinfo_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(panel)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
