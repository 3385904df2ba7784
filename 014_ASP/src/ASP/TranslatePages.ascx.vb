Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    ''' <summary>
    ''' The translation of pages, page categories and grid columns, built from the markup
    ''' ~/Interface/Base/UserControls/TranslatePages.ascx. Each of the three tabs holds a splitter with
    ''' a tree on the left and, on the right, the panels of the original and translated texts.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_translatepages_ascx
        Inherits Global.Web.Base.TranslatePages1

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/TranslatePages.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return DirectCast(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return DirectCast(Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildLabel(id As String, text As String) As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = id
            If text IsNot Nothing Then label.Text = text
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildTextArea(id As String, maxLength As Integer) As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            textBox.SkinID = "TextAreaWrap"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = id
            textBox.TextMode = TextBoxMode.MultiLine
            textBox.MaxLength = maxLength
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildAutoTranslate(id As String) As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim button As New Global.TCAdmin.SDK.Web.UI.LinkButton()
            button.SkinID = "LinkButton"
            button.ApplyStyleSheetSkin(Me.Page)
            button.ID = id
            button.Text = "[ Auto Translate ]"
            button.Visible = False
            button.ToolTip = "Translate automatically using the Google translation service"
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildTab(id As String, text As String, pageViewId As String, selected As Boolean) As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me.Page)
            CType(tab, IAttributeAccessor).SetAttribute("ID", id)
            tab.Text = text
            tab.PageViewID = pageViewId
            tab.Selected = selected
            Return tab
        End Function

        ''' <summary>A hidden panel holding a field table: rows of (name, value) controls, then the auto-translate row.</summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildFieldPanel(id As String, rows As Control()(), autoTranslate As Control) As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = id
            panel.Visible = False
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <table class=""TCAdmin_FieldTable"">"))
            For Each row As Control() In rows
                Dim nameClass As String = If(TypeOf row(1) Is TextBox, "FieldName Top", "FieldName")
                parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""" & nameClass & """>"))
                parser.AddParsedSubObject(row(0))
                parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                <td class=""FieldValue"">"))
                parser.AddParsedSubObject(row(1))
                parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                            </tr>"))
            Next
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr><td></td><td>"))
            parser.AddParsedSubObject(autoTranslate)
            parser.AddParsedSubObject(New LiteralControl("</td></tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
            Return panel
        End Function

        ''' <summary>A page view holding a splitter: the tree in a 250 px pane, a split bar, and the right pane's panels.</summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildPageView(id As String, splitter As RadSplitter, leftPane As RadPane, tree As RadTreeView, splitBar As RadSplitBar, rightPane As RadPane, ParamArray panels As Control()) As RadPageView
            tree.SkinID = "RadTreeView"
            tree.ApplyStyleSheetSkin(Me.Page)
            leftPane.SkinID = "RadPane"
            leftPane.ApplyStyleSheetSkin(Me.Page)
            leftPane.Width = New Unit(250.0, UnitType.Pixel)
            CType(leftPane, IParserAccessor).AddParsedSubObject(tree)
            splitBar.ApplyStyleSheetSkin(Me.Page)
            splitBar.CollapseMode = SplitBarCollapseMode.Backward
            rightPane.SkinID = "RadPane"
            rightPane.ApplyStyleSheetSkin(Me.Page)
            For Each panel As Control In panels
                CType(rightPane, IParserAccessor).AddParsedSubObject(panel)
            Next
            splitter.SkinID = "RadSplitter"
            splitter.ApplyStyleSheetSkin(Me.Page)
            splitter.BorderSize = 0
            splitter.Orientation = Orientation.Vertical
            splitter.VisibleDuringInit = False
            splitter.PanesBorderSize = 0
            Dim splitterParser As IParserAccessor = splitter
            splitterParser.AddParsedSubObject(leftPane)
            splitterParser.AddParsedSubObject(splitBar)
            splitterParser.AddParsedSubObject(rightPane)
            Dim pageView As New RadPageView()
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = id
            CType(pageView, IParserAccessor).AddParsedSubObject(splitter)
            Return pageView
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPagePages() As RadMultiPage
            RadSplitter1 = New RadSplitter() With {.ID = "RadSplitter1"}
            RadPaneLeft = New RadPane() With {.ID = "RadPaneLeft"}
            TreeViewPages = New RadTreeView() With {.ID = "TreeViewPages"}
            RadSplitBar1 = New RadSplitBar() With {.ID = "RadSplitBar1"}
            RadPaneRight = New RadPane() With {.ID = "RadPaneRight"}
            LabelOriginalPageTitle = __BuildLabel("LabelOriginalPageTitle", "Original Title:")
            LabelOriginalPageTitleDisplay = __BuildLabel("LabelOriginalPageTitleDisplay", Nothing)
            LabelTranslatedTitle = __BuildLabel("LabelTranslatedTitle", "Translated Title:")
            TextBoxTranslatedTitle = __BuildTextArea("TextBoxTranslatedTitle", 255)
            LinkButtonAutoTranslatePageTitle = __BuildAutoTranslate("LinkButtonAutoTranslatePageTitle")
            PanelPageTitle = __BuildFieldPanel("PanelPageTitle", {New Control() {LabelOriginalPageTitle, LabelOriginalPageTitleDisplay}, New Control() {LabelTranslatedTitle, TextBoxTranslatedTitle}}, LinkButtonAutoTranslatePageTitle)
            LabelOriginalIconText = __BuildLabel("LabelOriginalIconText", "Original Text:")
            LabelOriginalIconTextDisplay = __BuildLabel("LabelOriginalIconTextDisplay", Nothing)
            LabelTranslatedIconText = __BuildLabel("LabelTranslatedIconText", "Translated Text:")
            TextBoxTranslatedIconText = __BuildTextArea("TextBoxTranslatedIconText", 255)
            LabelOriginalIconDescription = __BuildLabel("LabelOriginalIconDescription", "Original Description:")
            LabelOriginalIconDescriptionDisplay = __BuildLabel("LabelOriginalIconDescriptionDisplay", Nothing)
            LabelTranslatedIconDescription = __BuildLabel("LabelTranslatedIconDescription", "Translated Description:")
            TextBoxTranslatedIconDescription = __BuildTextArea("TextBoxTranslatedIconDescription", 255)
            LinkButtonAutoTranslateIcon = __BuildAutoTranslate("LinkButtonAutoTranslateIcon")
            PanelPageIcon = __BuildFieldPanel("PanelPageIcon", {New Control() {LabelOriginalIconText, LabelOriginalIconTextDisplay}, New Control() {LabelTranslatedIconText, TextBoxTranslatedIconText},
                New Control() {LabelOriginalIconDescription, LabelOriginalIconDescriptionDisplay}, New Control() {LabelTranslatedIconDescription, TextBoxTranslatedIconDescription}}, LinkButtonAutoTranslateIcon)
            PageViewPages = __BuildPageView("PageViewPages", RadSplitter1, RadPaneLeft, TreeViewPages, RadSplitBar1, RadPaneRight, PanelPageTitle, PanelPageIcon)

            RadSplitter2 = New RadSplitter() With {.ID = "RadSplitter2"}
            RadPane1 = New RadPane() With {.ID = "RadPane1"}
            TreeViewCategories = New RadTreeView() With {.ID = "TreeViewCategories"}
            RadSplitBar2 = New RadSplitBar() With {.ID = "RadSplitBar2"}
            RadPane2 = New RadPane() With {.ID = "RadPane2"}
            LabelOriginalCategory = __BuildLabel("LabelOriginalCategory", "Original Category:")
            LabelOriginalCategoryDisplay = __BuildLabel("LabelOriginalCategoryDisplay", Nothing)
            LabelTranslatedCategory = __BuildLabel("LabelTranslatedCategory", "Translated Category:")
            TextBoxTranslatedCategory = __BuildTextArea("TextBoxTranslatedCategory", 100)
            LinkButtonAutoTranslateCategory = __BuildAutoTranslate("LinkButtonAutoTranslateCategory")
            PanelCategory = __BuildFieldPanel("PanelCategory", {New Control() {LabelOriginalCategory, LabelOriginalCategoryDisplay}, New Control() {LabelTranslatedCategory, TextBoxTranslatedCategory}}, LinkButtonAutoTranslateCategory)
            PageViewCategories = __BuildPageView("PageViewCategories", RadSplitter2, RadPane1, TreeViewCategories, RadSplitBar2, RadPane2, PanelCategory)

            RadSplitter3 = New RadSplitter() With {.ID = "RadSplitter3"}
            RadPane3 = New RadPane() With {.ID = "RadPane3"}
            TreeViewGridColumns = New RadTreeView() With {.ID = "TreeViewGridColumns"}
            RadSplitBar3 = New RadSplitBar() With {.ID = "RadSplitBar3"}
            RadPane4 = New RadPane() With {.ID = "RadPane4"}
            LabelOriginalColumn = __BuildLabel("LabelOriginalColumn", "Original Column Header:")
            LabelOriginalColumnDisplay = __BuildLabel("LabelOriginalColumnDisplay", Nothing)
            LabelTranslatedColumn = __BuildLabel("LabelTranslatedColumn", "Translated Column Header:")
            TextBoxTranslatedColumn = __BuildTextArea("TextBoxTranslatedColumn", 100)
            LinkButtonAutoTranslateColumn = __BuildAutoTranslate("LinkButtonAutoTranslateColumn")
            PanelColumn = __BuildFieldPanel("PanelColumn", {New Control() {LabelOriginalColumn, LabelOriginalColumnDisplay}, New Control() {LabelTranslatedColumn, TextBoxTranslatedColumn}}, LinkButtonAutoTranslateColumn)
            PageViewGridColumns = __BuildPageView("PageViewGridColumns", RadSplitter3, RadPane3, TreeViewGridColumns, RadSplitBar3, RadPane4, PanelColumn)

            Dim multiPage As New RadMultiPage()
            RadMultiPagePages = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPagePages"
            multiPage.SelectedIndex = 0
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(PageViewPages)
            parser.AddParsedSubObject(PageViewCategories)
            parser.AddParsedSubObject(PageViewGridColumns)
            Return multiPage
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            LabelSelectedLanguage = __BuildLabel("LabelSelectedLanguage", "Language:")
            LabelSelectedLanguage.EnableViewState = False
            LabelSelectedLanguageDisplay = __BuildLabel("LabelSelectedLanguageDisplay", Nothing)
            TabPages = __BuildTab("TabPages", "Pages & Icons", "PageViewPages", True)
            TabCategories = __BuildTab("TabCategories", "Page Categories", "PageViewCategories", False)
            TabGridColumns = __BuildTab("TabGridColumns", "Grid Columns", "PageViewGridColumns", False)
            Dim tabStrip As New RadTabStrip()
            RadTabStripLanguageDetails = tabStrip
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripLanguageDetails"
            tabStrip.MultiPageID = "RadMultiPagePages"
            tabStrip.SelectedIndex = 0
            tabStrip.Tabs.Add(TabPages)
            tabStrip.Tabs.Add(TabCategories)
            tabStrip.Tabs.Add(TabGridColumns)
            Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = toolBar
            toolBar.InitializeAsUserControl(Me.Page)
            toolBar.ID = "TabToolBar1"

            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        <table class=""TCAdmin_FieldTable"">" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(LabelSelectedLanguage)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
            parser.AddParsedSubObject(LabelSelectedLanguageDisplay)
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
            parser.AddParsedSubObject(__BuildControlRadMultiPagePages())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return panel
        End Function

        ''' <summary>
        ''' The script's functions are prefixed with this control's ClientID; the resize function
        ''' sizes the splitter of the page view shown (0: pages, 1: categories, 2: grid columns).
        ''' </summary>
        Private Sub __RenderRadScriptBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "   function ")
            __w.Write(Me.ClientID)
            __w.Write("OnClientTabSelected(sender, args){" & vbCrLf & "     TCAdmin.LayoutManager.resizeHeaders();" & vbCrLf & "   }" & vbCrLf & "   function ")
            __w.Write(Me.ClientID)
            __w.Write("Resize(){" & vbCrLf & "        var multiPage =  $find(""")
            __w.Write(RadMultiPagePages.ClientID)
            __w.Write(""");" & vbCrLf & "        if(multiPage.get_selectedIndex()==0)" & vbCrLf & "            TCAdmin.LayoutManager.resizeSplitter('")
            __w.Write(RadSplitter1.ClientID)
            __w.Write("');" & vbCrLf & "        else if(multiPage.get_selectedIndex()==1)" & vbCrLf & "            TCAdmin.LayoutManager.resizeSplitter('")
            __w.Write(RadSplitter2.ClientID)
            __w.Write("');" & vbCrLf & "        else if(multiPage.get_selectedIndex()==2)" & vbCrLf & "            TCAdmin.LayoutManager.resizeSplitter('")
            __w.Write(RadSplitter3.ClientID)
            __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function webFormsPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
            __w.Write(Me.ClientID)
            __w.Write("Resize);" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        webFormsPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_translatepages_ascx)
            Dim proxy As New RadAjaxManagerProxy()
            RadAjaxManager1 = proxy
            proxy.ID = "RadAjaxManager1"
            Dim scriptBlock As New RadScriptBlock()
            RadScriptBlock1 = scriptBlock
            scriptBlock.ID = "RadScriptBlock1"
            scriptBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadScriptBlock1))
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(proxy)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(scriptBlock)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(__BuildControlPanelContainer())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
