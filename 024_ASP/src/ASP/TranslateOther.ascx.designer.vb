Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usercontrols_translateother_ascx
    Inherits Global.Web.Base.TranslateOther1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/TranslateOther.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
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
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "RadMultiPageOther"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "DropDownListResources"
        Me.__BuildControl__control4(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "TreeViewMessages"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "PanelOther"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control7(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim firstControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
        __ctrl.Add(firstControl)
        Dim secondControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control9()
        __ctrl.Add(secondControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "TreeViewMessages"
        Me.__BuildControl__control7(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim updatedControl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        updatedControl.ControlID = "PanelOther"
        Return updatedControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control11(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control12()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "LinkButtonAutoTranslateText"
        Me.__BuildControl__control11(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim firstSetting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
        __ctrl.Add(firstSetting)
        Dim secondSetting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control6()
        __ctrl.Add(secondSetting)
        Dim thirdSetting As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control10()
        __ctrl.Add(thirdSetting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim proxy As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = proxy
        proxy.ID = "RadAjaxManager1"
        Me.__BuildControl__control2(proxy.AjaxSettings)
        Return proxy
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        scriptBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return scriptBlock
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "   function ")
        __w.Write(Me.ClientID)
        __w.Write("OnClientTabSelected(sender, args){" & vbCrLf & "     TCAdmin.LayoutManager.resizeHeaders();" & vbCrLf & "   }" & vbCrLf & "   function ")
        __w.Write(Me.ClientID)
        __w.Write("Resize(){" & vbCrLf & "        var multiPage =  $find(""")
        __w.Write(Me.RadMultiPageOther.ClientID)
        __w.Write(""");" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
        __w.Write(Me.RadSplitter1.ClientID)
        __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function webFormsPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
        __w.Write(Me.ClientID)
        __w.Write("Resize);" & vbCrLf & "    }" & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        webFormsPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSelectedLanguage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSelectedLanguage = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSelectedLanguage"
        label.EnableViewState = False
        label.Text = "Language:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSelectedLanguageDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSelectedLanguageDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSelectedLanguageDisplay"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelResources() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelResources = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelResources"
        label.EnableViewState = False
        label.Text = "Resource:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListResources() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDownList As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListResources = dropDownList
        dropDownList.SkinID = "DropDownList"
        dropDownList.ApplyStyleSheetSkin(Me.Page)
        dropDownList.ID = "DropDownListResources"
        dropDownList.DataValueField = "TypeName"
        dropDownList.DataTextField = "Name"
        dropDownList.AutoPostBack = True
        Return dropDownList
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabMessages() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        Me.TabMessages = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabMessages")
        tab.Text = "Messages"
        tab.PageViewID = "PageViewMessages"
        tab.Selected = True
        tab.Visible = False
        Return tab
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control13(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabMessages()
        __ctrl.Add(tab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripLanguageDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripLanguageDetails = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripLanguageDetails"
        tabStrip.MultiPageID = "RadMultiPageOther"
        tabStrip.SelectedIndex = 0
        Me.__BuildControl__control13(tabStrip.Tabs)
        Return tabStrip
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTreeViewMessages() As Global.Telerik.Web.UI.RadTreeView
        Dim treeView As New Global.Telerik.Web.UI.RadTreeView()
        Me.TreeViewMessages = treeView
        treeView.SkinID = "RadTreeView"
        treeView.ApplyStyleSheetSkin(Me.Page)
        treeView.ID = "TreeViewMessages"
        Return treeView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadPane1() As Global.Telerik.Web.UI.RadPane
        Dim pane As New Global.Telerik.Web.UI.RadPane()
        Me.RadPane1 = pane
        pane.SkinID = "RadPane"
        pane.ApplyStyleSheetSkin(Me.Page)
        pane.ID = "RadPane1"
        Dim treeView As Global.Telerik.Web.UI.RadTreeView
        Dim parser As System.Web.UI.IParserAccessor
        Dim width As New System.Web.UI.WebControls.Unit(250.0R, System.Web.UI.WebControls.UnitType.Pixel)
        pane.Width = width
        parser = pane
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        treeView = Me.__BuildControlTreeViewMessages()
        parser.AddParsedSubObject(treeView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return pane
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadSplitBar1() As Global.Telerik.Web.UI.RadSplitBar
        Dim splitBar As New Global.Telerik.Web.UI.RadSplitBar()
        Me.RadSplitBar1 = splitBar
        splitBar.ApplyStyleSheetSkin(Me.Page)
        splitBar.ID = "RadSplitBar1"
        splitBar.CollapseMode = Global.Telerik.Web.UI.SplitBarCollapseMode.Backward
        Return splitBar
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelName = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelName"
        label.Text = "Name:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelNameDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelNameDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelNameDisplay"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelOriginalText() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelOriginalText = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelOriginalText"
        label.Text = "Original Text:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelOriginalTextDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelOriginalTextDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelOriginalTextDisplay"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelTranslatedText() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelTranslatedText = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelTranslatedText"
        label.Text = "Translated Text:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxTranslatedText() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxTranslatedText = textBox
        textBox.SkinID = "TextAreaWrap"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxTranslatedText"
        textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
        textBox.MaxLength = 100
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLinkButtonAutoTranslateText() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonAutoTranslateText = linkButton
        linkButton.SkinID = "LinkButton"
        linkButton.ApplyStyleSheetSkin(Me.Page)
        linkButton.ID = "LinkButtonAutoTranslateText"
        linkButton.Visible = False
        linkButton.Text = "[ Auto Translate ]"
        linkButton.ToolTip = "Translate automatically using the Google translation service"
        Return linkButton
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelOther() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelOther = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelOther"
        panel.Visible = False
        Dim labelName As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelNameDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelOriginalText As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelOriginalTextDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelTranslatedText As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxTranslatedText As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim linkButtonAutoTranslateText As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2812, 407, True))
        labelName = Me.__BuildControlLabelName()
        parser.AddParsedSubObject(labelName)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        labelNameDisplay = Me.__BuildControlLabelNameDisplay()
        parser.AddParsedSubObject(labelNameDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        labelOriginalText = Me.__BuildControlLabelOriginalText()
        parser.AddParsedSubObject(labelOriginalText)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        labelOriginalTextDisplay = Me.__BuildControlLabelOriginalTextDisplay()
        parser.AddParsedSubObject(labelOriginalTextDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName Top"">" & vbCrLf & "                                    "))
        labelTranslatedText = Me.__BuildControlLabelTranslatedText()
        parser.AddParsedSubObject(labelTranslatedText)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        textBoxTranslatedText = Me.__BuildControlTextBoxTranslatedText()
        parser.AddParsedSubObject(textBoxTranslatedText)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3219, 298, True))
        linkButtonAutoTranslateText = Me.__BuildControlLinkButtonAutoTranslateText()
        parser.AddParsedSubObject(linkButtonAutoTranslateText)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3517, 319, True))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadPane2() As Global.Telerik.Web.UI.RadPane
        Dim pane As New Global.Telerik.Web.UI.RadPane()
        Me.RadPane2 = pane
        pane.SkinID = "RadPane"
        pane.ApplyStyleSheetSkin(Me.Page)
        pane.ID = "RadPane2"
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = pane
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        panel = Me.__BuildControlPanelOther()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return pane
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadSplitter1() As Global.Telerik.Web.UI.RadSplitter
        Dim splitter As New Global.Telerik.Web.UI.RadSplitter()
        Me.RadSplitter1 = splitter
        splitter.SkinID = "RadSplitter"
        splitter.ApplyStyleSheetSkin(Me.Page)
        splitter.ID = "RadSplitter1"
        splitter.BorderSize = 0
        splitter.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        splitter.VisibleDuringInit = False
        splitter.PanesBorderSize = 0
        Dim leftPane As Global.Telerik.Web.UI.RadPane
        Dim splitBar As Global.Telerik.Web.UI.RadSplitBar
        Dim rightPane As Global.Telerik.Web.UI.RadPane
        Dim parser As System.Web.UI.IParserAccessor = splitter
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        leftPane = Me.__BuildControlRadPane1()
        parser.AddParsedSubObject(leftPane)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        splitBar = Me.__BuildControlRadSplitBar1()
        parser.AddParsedSubObject(splitBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        rightPane = Me.__BuildControlRadPane2()
        parser.AddParsedSubObject(rightPane)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return splitter
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewMessages() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewMessages = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewMessages"
        pageView.Selected = True
        Dim splitter As Global.Telerik.Web.UI.RadSplitter
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        splitter = Me.__BuildControlRadSplitter1()
        parser.AddParsedSubObject(splitter)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageOther() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageOther = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageOther"
        multiPage.SelectedIndex = 0
        Dim pageView As Global.Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        pageView = Me.__BuildControlPageViewMessages()
        parser.AddParsedSubObject(pageView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim labelSelectedLanguage As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelSelectedLanguageDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelResources As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownListResources As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3836, 268, True))
        labelSelectedLanguage = Me.__BuildControlLabelSelectedLanguage()
        parser.AddParsedSubObject(labelSelectedLanguage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
        labelSelectedLanguageDisplay = Me.__BuildControlLabelSelectedLanguageDisplay()
        parser.AddParsedSubObject(labelSelectedLanguageDisplay)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">"))
        labelResources = Me.__BuildControlLabelResources()
        parser.AddParsedSubObject(labelResources)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
        dropDownListResources = Me.__BuildControlDropDownListResources()
        parser.AddParsedSubObject(dropDownListResources)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
        tabStrip = Me.__BuildControlRadTabStripLanguageDetails()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        toolBar = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        multiPage = Me.__BuildControlRadMultiPageOther()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_translateother_ascx)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & " "))
        scriptBlock = Me.__BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        panel = Me.__BuildControlPanelContainer()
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
