' Builds the complete control tree of a translation editor user control: an Ajax proxy, a client
' script block, and a header panel holding a language label, a web form drop-down, a two-tab
' strip, a toolbar and a two-page multi-page view. FrameworkInitialize points the control at a
' shared string resource and then calls __BuildControlTree, which calls the builders top-down;
' each builder creates one control, stores it in its member, configures it and attaches its
' children in markup order. Each page view holds a vertical splitter with a tree view on the left
' and a repeater on the right. Each repeater item shows a field's original name and value, an
' editable translated value, a hidden key and an auto-translate link. The two halves ("Controls"
' and "Other") are built by parallel sets of builders and differ only in their IDs and the link's
' CommandArgument. The Ajax settings and the client script find controls by ID string, so renaming
' any control means updating those strings too.
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
''' <summary>
''' Each builder assigns the new control to its member before configuring it, so members such as
''' DropDownListWebForms and RadMultiPageWebFormDetails refer to the live instances as soon as
''' FrameworkInitialize returns.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_translatewebforms_ascx
    Inherits Global.Web.Base.TranslateWebForms1

    ''' <summary>
    ''' Shared by every instance in the app domain. Only the first constructed instance reads the
    ''' string resource; later instances reuse the stored value.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the result of ReadStringResource. FrameworkInitialize passes it to
    ''' SetStringResourcePointer so that CreateResourceBasedLiteralControl can slice header, footer
    ''' and panel text out of it.
    ''' </summary>
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        ' Sets the app-relative path the control reports, which is used to resolve relative paths
        ' inside it. It is set in the constructor, before FrameworkInitialize runs.
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/TranslateWebForms.ascx"
        ' A check-then-set on shared fields. Two instances constructed at the same moment can both
        ' read the resource, but they end up storing an equivalent value.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' DirectCast throws InvalidCastException when the current profile is some other type, and
    ''' returns Nothing when Context.Profile is Nothing.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return DirectCast(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False means handlers such as Page_Load are not wired up by name. Every event this
    ''' control handles must be attached explicitly, as the link-button builders do with AddHandler.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Fails with InvalidCastException if the running application object is not of type
    ''' global_asax.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return DirectCast(Context.ApplicationInstance, global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Names the multi-page as an Ajax update target by its ID string. The string must match the ID
    ''' set in __BuildControlRadMultiPageWebFormDetails, or the partial update finds nothing to
    ''' refresh.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RadMultiPageWebFormDetails"
        Return updated
    End Function

    ''' <summary>
    ''' Adds the single update target for the drop-down setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updated As AjaxUpdatedControl = __BuildControl__control5()
        __ctrl.Add(updated)
    End Sub

    ''' <summary>
    ''' When DropDownListWebForms triggers a postback, this setting makes it an Ajax request that
    ''' re-renders only the multi-page. Choosing another web form therefore refreshes both tab pages
    ''' without a full page reload.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "DropDownListWebForms"
        __BuildControl__control4(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' An update target for the tree view's own setting, so the tree re-renders after its own
    ''' postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "TreeViewControls"
        Return updated
    End Function

    ''' <summary>
    ''' The second update target in the same setting. The repeater beside the tree is re-rendered
    ''' together with it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RepeaterAttributes"
        Return updated
    End Function

    ''' <summary>
    ''' Adds the two update targets in order, tree first and repeater second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control8()
        __ctrl.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control9()
        __ctrl.Add(second)
    End Sub

    ''' <summary>
    ''' A postback from TreeViewControls refreshes both the tree itself and RepeaterAttributes,
    ''' which keeps the left and right panes of the Controls page in step.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "TreeViewControls"
        __BuildControl__control7(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Mirrors the Controls-page target for the Other page's tree view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "TreeViewOther"
        Return updated
    End Function

    ''' <summary>
    ''' Second update target of the Other-page setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim updated As New AjaxUpdatedControl()
        updated.ControlID = "RepeaterOther"
        Return updated
    End Function

    ''' <summary>
    ''' Adds the Other page's tree and repeater as update targets.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim first As AjaxUpdatedControl = __BuildControl__control12()
        __ctrl.Add(first)
        Dim second As AjaxUpdatedControl = __BuildControl__control13()
        __ctrl.Add(second)
    End Sub

    ''' <summary>
    ''' Same pairing as the Controls page: a postback from TreeViewOther re-renders TreeViewOther
    ''' and RepeaterOther.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As AjaxSetting
        Dim setting As New AjaxSetting()
        setting.AjaxControlID = "TreeViewOther"
        __BuildControl__control11(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Registers three settings: the drop-down, the Controls tree and the Other tree. None of the
    ''' settings names the other page's controls, so a tree postback leaves the other tab untouched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As AjaxSettingsCollection)
        Dim first As AjaxSetting = __BuildControl__control3()
        __ctrl.Add(first)
        Dim second As AjaxSetting = __BuildControl__control6()
        __ctrl.Add(second)
        Dim third As AjaxSetting = __BuildControl__control10()
        __ctrl.Add(third)
    End Sub

    ''' <summary>
    ''' RadAjaxManagerProxy lets a user control contribute Ajax settings to the page's
    ''' RadAjaxManager. The proxy is added first in the tree so its settings exist before any of the
    ''' controls they name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManagerProxy
        Dim proxy As New RadAjaxManagerProxy()
        ' The member is assigned before the ID and the settings are set, so the member always
        ' points at the configured instance.
        RadAjaxManager1 = proxy
        proxy.ID = "RadAjaxManager1"
        __BuildControl__control2(proxy.AjaxSettings)
        Return proxy
    End Function

    ''' <summary>
    ''' The script block has no parsed children. Its whole content comes from the render delegate
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As RadScriptBlock
        Dim scriptBlock As New RadScriptBlock()
        RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        ' The delegate runs at render time rather than now. By then the ClientID values it writes
        ' reflect the final naming-container hierarchy.
        scriptBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadScriptBlock1))
        Return scriptBlock
    End Function

    ''' <summary>
    ''' Writes the client script with this control's ClientID as a prefix on the function names, so
    ''' two instances on one page do not collide. For a ClientID of "ctl00_Tr", it emits
    ''' ctl00_TrOnClientTabSelected and ctl00_TrResize.
    ''' </summary>
    Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "   function ")
        __w.Write(Me.ClientID)
        __w.Write("OnClientTabSelected(sender, args){" & vbCrLf & "     TCAdmin.LayoutManager.resizeHeaders();" & vbCrLf & "   }" & vbCrLf & "   function ")
        __w.Write(Me.ClientID)
        ' The Resize function looks the multi-page up on the client by its rendered ClientID,
        ' which is written in by the next call.
        __w.Write("Resize(){" & vbCrLf & "        var multiPage =  $find(""")
        __w.Write(RadMultiPageWebFormDetails.ClientID)
        ' Index 0 is PageViewWebFormControls because it is added to the multi-page first. So
        ' selectedIndex 0 resizes RadSplitter1, and any other index, in practice 1, resizes
        ' RadSplitter2.
        __w.Write(""");" & vbCrLf & "        if(multiPage.get_selectedIndex()==0)" & vbCrLf & "            TCAdmin.LayoutManager.resizeSplitter('")
        __w.Write(RadSplitter1.ClientID)
        __w.Write("');" & vbCrLf & "        else" & vbCrLf & "            TCAdmin.LayoutManager.resizeSplitter('")
        __w.Write(RadSplitter2.ClientID)
        ' webFormsPageInit registers the prefixed Resize function with the layout manager as a
        ' function reference rather than calling it.
        __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function webFormsPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
        __w.Write(Me.ClientID)
        ' The init function runs only when window.FullScreenMode is truthy at the moment the
        ' script executes. Otherwise the resize hook is never registered by this block.
        __w.Write("Resize);" & vbCrLf & "    }" & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        webFormsPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    ''' <summary>
    ''' A static caption. Its text is fixed here and rebuilt on every request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSelectedLanguage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSelectedLanguage = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSelectedLanguage"
        ' View state is off because the fixed Text is recreated on every request, so saving it
        ' would only enlarge the page.
        label.EnableViewState = False
        label.Text = "Language:"
        Return label
    End Function

    ''' <summary>
    ''' Unlike its caption, this label has no Text here and keeps view state enabled. Any text
    ''' assigned later is carried across postbacks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSelectedLanguageDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSelectedLanguageDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSelectedLanguageDisplay"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWebForms() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelWebForms = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelWebForms"
        label.EnableViewState = False
        label.Text = "Web Form:"
        Return label
    End Function

    ''' <summary>
    ''' Items bind their value from each data item's Url property and their text from its Name
    ''' property. A data source without those properties fails at DataBind.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListWebForms() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim list As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListWebForms = list
        list.SkinID = "DropDownList"
        list.ApplyStyleSheetSkin(Me.Page)
        list.ID = "DropDownListWebForms"
        list.DataValueField = "Url"
        list.DataTextField = "Name"
        ' AutoPostBack posts as soon as the selection changes. Through the Ajax setting above,
        ' that post is turned into a partial update of the multi-page.
        list.AutoPostBack = True
        Return list
    End Function

    ''' <summary>
    ''' The tab is linked to its page view only through the PageViewID string. That string must
    ''' equal the ID set in __BuildControlPageViewWebFormControls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabControls() As RadTab
        Dim tab As New RadTab()
        TabControls = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        ' The ID is written as an attribute through IAttributeAccessor instead of through a
        ' property, and no SkinID is set before ApplyStyleSheetSkin.
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabControls")
        tab.Text = "Controls"
        tab.PageViewID = "PageViewWebFormControls"
        ' Selecting this tab agrees with SelectedIndex 0 on both the tab strip and the multi-page.
        ' Changing one of them alone leaves the visible tab and the visible page out of step.
        tab.Selected = True
        Return tab
    End Function

    ''' <summary>
    ''' Second tab, linked by ID string to PageViewWebFormOther and not selected initially.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabOther() As RadTab
        Dim tab As New RadTab()
        TabOther = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        CType(tab, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabOther")
        tab.Text = "Other"
        tab.PageViewID = "PageViewWebFormOther"
        tab.Selected = False
        Return tab
    End Function

    ''' <summary>
    ''' The order of adding sets the tab indexes: Controls is 0 and Other is 1. These line up with
    ''' the page-view order inside the multi-page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As RadTabCollection)
        Dim first As RadTab = __BuildControlTabControls()
        __ctrl.Add(first)
        Dim second As RadTab = __BuildControlTabOther()
        __ctrl.Add(second)
    End Sub

    ''' <summary>
    ''' MultiPageID ties tab switching to RadMultiPageWebFormDetails by ID, so selecting a tab shows
    ''' the page view named in that tab's PageViewID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripLanguageDetails() As RadTabStrip
        Dim tabStrip As New RadTabStrip()
        RadTabStripLanguageDetails = tabStrip
        tabStrip.SkinID = "RadTabStrip"
        tabStrip.ApplyStyleSheetSkin(Me.Page)
        tabStrip.ID = "RadTabStripLanguageDetails"
        tabStrip.MultiPageID = "RadMultiPageWebFormDetails"
        tabStrip.SelectedIndex = 0
        __BuildControl__control14(tabStrip.Tabs)
        Return tabStrip
    End Function

    ''' <summary>
    ''' A user control created with New has no markup of its own loaded. InitializeAsUserControl
    ''' runs its initialization against this page before it is given an ID and added to the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    ''' <summary>
    ''' No nodes are declared here, so the tree renders empty unless nodes are added to
    ''' TreeViewControls later.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTreeViewControls() As RadTreeView
        Dim treeView As New RadTreeView()
        TreeViewControls = treeView
        treeView.SkinID = "RadTreeView"
        treeView.ApplyStyleSheetSkin(Me.Page)
        treeView.ID = "TreeViewControls"
        Return treeView
    End Function

    ''' <summary>
    ''' Left pane of the Controls splitter, fixed at 250 pixels, holding the control tree. The right
    ''' pane has no width set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPaneLeft() As RadPane
        Dim pane As New RadPane()
        RadPaneLeft = pane
        pane.SkinID = "RadPane"
        pane.ApplyStyleSheetSkin(Me.Page)
        pane.ID = "RadPaneLeft"
        pane.Width = New Unit(250.0, UnitType.Pixel)
        Dim parser As System.Web.UI.IParserAccessor = pane
        ' The whitespace literals reproduce the markup's layout in the rendered HTML and have no
        ' effect on behaviour.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Dim treeView As RadTreeView = __BuildControlTreeViewControls()
        parser.AddParsedSubObject(treeView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return pane
    End Function

    ''' <summary>
    ''' With CollapseMode Backward, the split bar collapses the pane before it, which is the left
    ''' tree pane.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitBar1() As RadSplitBar
        Dim splitBar As New RadSplitBar()
        RadSplitBar1 = splitBar
        splitBar.ApplyStyleSheetSkin(Me.Page)
        splitBar.ID = "RadSplitBar1"
        splitBar.CollapseMode = SplitBarCollapseMode.Backward
        Return splitBar
    End Function

    ''' <summary>
    ''' The header template's content is one literal read from the shared string resource.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' The arguments are an offset and a length into the resource installed by
        ' SetStringResourcePointer. They must stay consistent with that resource, or the wrong
        ' text is shown.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4839, 349, True))
    End Sub

    ''' <summary>
    ''' Setting TemplateControl to Me keeps this control as the template owner for a label that is
    ''' built once per repeater item. The ID repeats across items without conflict because each
    ''' RepeaterItem is its own naming container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelOriginalName"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control17
        Return label
    End Function

    ''' <summary>
    ''' Runs when the repeater binds an item. It casts the binding container to RepeaterItem, which
    ''' throws for any other container, and reads DataItem.Name. A Name of "Title" gives "Original
    ''' Title:", and a null Name gives "Original :".
    ''' </summary>
    Public Sub __DataBinding__control17(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As RepeaterItem = CType(label.BindingContainer, RepeaterItem)
        label.Text = Convert.ToString("Original " & CStr(System.Web.UI.DataBinder.Eval(container, "DataItem.Name")) & ":", System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelOriginalValue"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control18
        Return label
    End Function

    ''' <summary>
    ''' Shows the item's OriginalValue property. Convert.ToString turns a null value into an empty
    ''' string, so the label is blank rather than failing.
    ''' </summary>
    Public Sub __DataBinding__control18(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As RepeaterItem = CType(label.BindingContainer, RepeaterItem)
        label.Text = Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.OriginalValue"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelName"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control19
        Return label
    End Function

    ''' <summary>
    ''' Same lookup as the original-name label with a different prefix: a Name of "Title" gives
    ''' "Translated Title:".
    ''' </summary>
    Public Sub __DataBinding__control19(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As RepeaterItem = CType(label.BindingContainer, RepeaterItem)
        label.Text = Convert.ToString("Translated " & CStr(System.Web.UI.DataBinder.Eval(container, "DataItem.Name")) & ":", System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' A multi-line, editable box prefilled with the item's current translated value. Because it
    ''' keeps view state and posted data, edits survive the round trip for the code that reads them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        textBox.TemplateControl = Me
        textBox.SkinID = "TextAreaWrap"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxValue"
        textBox.TextMode = TextBoxMode.MultiLine
        AddHandler textBox.DataBinding, AddressOf Me.__DataBinding__control20
        Return textBox
    End Function

    ''' <summary>
    ''' Fills the box from DataItem.Value. A null value yields an empty box.
    ''' </summary>
    Public Sub __DataBinding__control20(ByVal sender As Object, ByVal e As EventArgs)
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = CType(sender, Global.TCAdmin.SDK.Web.UI.TextBox)
        Dim container As RepeaterItem = CType(textBox.BindingContainer, RepeaterItem)
        textBox.Text = Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Value"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Carries each item's Key through the postback next to its text box. On postback the edited
    ''' value in the same RepeaterItem can then be matched to the entry it belongs to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim hidden As New Global.TCAdmin.SDK.Web.UI.HiddenField()
        hidden.TemplateControl = Me
        hidden.ID = "HiddenFieldKey"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control21
        Return hidden
    End Function

    ''' <summary>
    ''' Copies DataItem.Key into the hidden value. A null key becomes an empty string.
    ''' </summary>
    Public Sub __DataBinding__control21(ByVal sender As Object, ByVal e As EventArgs)
        Dim hidden As Global.TCAdmin.SDK.Web.UI.HiddenField = CType(sender, Global.TCAdmin.SDK.Web.UI.HiddenField)
        Dim container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
        hidden.Value = Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Key"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' The auto-translate link starts hidden, so it appears only if something makes it visible, for
    ''' example the LinkButtonLoad handler attached below. CommandArgument "Controls" tells it apart
    ''' from the Other page's link, which uses "Other".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        button.TemplateControl = Me
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonAutoTranslate"
        button.Text = "[ Auto Translate ]"
        button.Visible = False
        button.ToolTip = "Translate automatically using the Google translation service"
        button.CommandName = "Translate"
        button.CommandArgument = "Controls"
        ' Removing before adding has no effect on a brand-new button, but it guarantees exactly
        ' one AutoTranslateItem subscription and one LinkButtonLoad subscription.
        RemoveHandler button.Click, AddressOf Me.AutoTranslateItem
        AddHandler button.Click, AddressOf Me.AutoTranslateItem
        RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
        AddHandler button.Load, AddressOf Me.LinkButtonLoad
        Return button
    End Function

    ''' <summary>
    ''' Builds one repeater item as three table rows: original name and value; translated name with
    ''' the text box and hidden key in one cell; and a blank label cell beside the link. The
    ''' surrounding table tags are not written here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">"))
        Dim labelOriginalName As Global.TCAdmin.SDK.Web.UI.Label = __BuildControl__control17()
        parser.AddParsedSubObject(labelOriginalName)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
        Dim labelOriginalValue As Global.TCAdmin.SDK.Web.UI.Label = __BuildControl__control18()
        parser.AddParsedSubObject(labelOriginalValue)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName Top"">"))
        Dim labelName As Global.TCAdmin.SDK.Web.UI.Label = __BuildControl__control19()
        parser.AddParsedSubObject(labelName)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
        Dim textBoxValue As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControl__control20()
        parser.AddParsedSubObject(textBoxValue)
        Dim hiddenFieldKey As Global.TCAdmin.SDK.Web.UI.HiddenField = __BuildControl__control21()
        parser.AddParsedSubObject(hiddenFieldKey)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName""></td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
        Dim linkButtonAutoTranslate As Global.TCAdmin.SDK.Web.UI.LinkButton = __BuildControl__control22()
        parser.AddParsedSubObject(linkButtonAutoTranslate)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>                                " & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Footer template content, also read from the shared string resource by offset and length.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5188, 293, True))
    End Sub

    ''' <summary>
    ''' All three templates are delegates, so the repeater builds a fresh set of item controls for
    ''' every data item during binding. The ID "RepeaterAttributes" is the string the Ajax tree
    ''' setting refreshes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterAttributes() As Repeater
        Dim repeater As New Repeater()
        RepeaterAttributes = repeater
        repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control15))
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control16))
        repeater.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control23))
        repeater.ID = "RepeaterAttributes"
        Return repeater
    End Function

    ''' <summary>
    ''' Right pane of the Controls splitter, holding the attribute repeater and taking whatever
    ''' width the left pane leaves.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPaneRight() As RadPane
        Dim pane As New RadPane()
        RadPaneRight = pane
        pane.SkinID = "RadPane"
        pane.ApplyStyleSheetSkin(Me.Page)
        pane.ID = "RadPaneRight"
        Dim parser As System.Web.UI.IParserAccessor = pane
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim repeater As Repeater = __BuildControlRepeaterAttributes()
        parser.AddParsedSubObject(repeater)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return pane
    End Function

    ''' <summary>
    ''' The client Resize script resizes this splitter by its ClientID when page index 0 is shown.
    ''' VisibleDuringInit False keeps it hidden until its client-side initialization finishes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitter1() As RadSplitter
        Dim splitter As New RadSplitter()
        RadSplitter1 = splitter
        splitter.SkinID = "RadSplitter"
        splitter.ApplyStyleSheetSkin(Me.Page)
        splitter.ID = "RadSplitter1"
        splitter.BorderSize = 0
        ' Vertical orientation places the panes side by side, tree on the left and repeater on the
        ' right, with the split bar between them.
        splitter.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        splitter.VisibleDuringInit = False
        splitter.PanesBorderSize = 0
        Dim parser As System.Web.UI.IParserAccessor = splitter
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim leftPane As RadPane = __BuildControlRadPaneLeft()
        parser.AddParsedSubObject(leftPane)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim splitBar As RadSplitBar = __BuildControlRadSplitBar1()
        parser.AddParsedSubObject(splitBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim rightPane As RadPane = __BuildControlRadPaneRight()
        parser.AddParsedSubObject(rightPane)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return splitter
    End Function

    ''' <summary>
    ''' First page view. Its ID is the target of TabControls' PageViewID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewWebFormControls() As RadPageView
        Dim pageView As New RadPageView()
        PageViewWebFormControls = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewWebFormControls"
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim splitter As RadSplitter = __BuildControlRadSplitter1()
        parser.AddParsedSubObject(splitter)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return pageView
    End Function

    ''' <summary>
    ''' The Other page's tree, built like TreeViewControls but with its own ID, which is the one the
    ''' third Ajax setting names.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTreeViewOther() As RadTreeView
        Dim treeView As New RadTreeView()
        TreeViewOther = treeView
        treeView.SkinID = "RadTreeView"
        treeView.ApplyStyleSheetSkin(Me.Page)
        treeView.ID = "TreeViewOther"
        Return treeView
    End Function

    ''' <summary>
    ''' Left pane of the Other splitter, also fixed at 250 pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPane1() As RadPane
        Dim pane As New RadPane()
        RadPane1 = pane
        pane.SkinID = "RadPane"
        pane.ApplyStyleSheetSkin(Me.Page)
        pane.ID = "RadPane1"
        pane.Width = New Unit(250.0, UnitType.Pixel)
        Dim parser As System.Web.UI.IParserAccessor = pane
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Dim treeView As RadTreeView = __BuildControlTreeViewOther()
        parser.AddParsedSubObject(treeView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return pane
    End Function

    ''' <summary>
    ''' Collapses the Other page's left tree pane, in the same way as RadSplitBar1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitBar2() As RadSplitBar
        Dim splitBar As New RadSplitBar()
        RadSplitBar2 = splitBar
        splitBar.ApplyStyleSheetSkin(Me.Page)
        splitBar.ID = "RadSplitBar2"
        splitBar.CollapseMode = SplitBarCollapseMode.Backward
        Return splitBar
    End Function

    ''' <summary>
    ''' Header for RepeaterOther, taken from a different offset in the same resource.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5481, 349, True))
    End Sub

    ''' <summary>
    ''' Original-name label for the Other repeater. It has the same ID and format as the Controls
    ''' version but its own handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelOriginalName"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control26
        Return label
    End Function

    ''' <summary>
    ''' Produces "Original &lt;Name&gt;:" from the bound item, exactly as the Controls-page handler
    ''' does.
    ''' </summary>
    Public Sub __DataBinding__control26(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As RepeaterItem = CType(label.BindingContainer, RepeaterItem)
        label.Text = Convert.ToString("Original " & CStr(System.Web.UI.DataBinder.Eval(container, "DataItem.Name")) & ":", System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelOriginalValue"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control27
        Return label
    End Function

    ''' <summary>
    ''' Shows the item's OriginalValue, with null becoming empty text.
    ''' </summary>
    Public Sub __DataBinding__control27(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As RepeaterItem = CType(label.BindingContainer, RepeaterItem)
        label.Text = Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.OriginalValue"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        label.TemplateControl = Me
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelName"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control28
        Return label
    End Function

    ''' <summary>
    ''' Produces "Translated &lt;Name&gt;:" for the Other page's item.
    ''' </summary>
    Public Sub __DataBinding__control28(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = CType(sender, Global.TCAdmin.SDK.Web.UI.Label)
        Dim container As RepeaterItem = CType(label.BindingContainer, RepeaterItem)
        label.Text = Convert.ToString("Translated " & CStr(System.Web.UI.DataBinder.Eval(container, "DataItem.Name")) & ":", System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Editable multi-line value box for the Other page, prefilled from DataItem.Value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        textBox.TemplateControl = Me
        textBox.SkinID = "TextAreaWrap"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxValue"
        textBox.TextMode = TextBoxMode.MultiLine
        AddHandler textBox.DataBinding, AddressOf Me.__DataBinding__control29
        Return textBox
    End Function

    Public Sub __DataBinding__control29(ByVal sender As Object, ByVal e As EventArgs)
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox = CType(sender, Global.TCAdmin.SDK.Web.UI.TextBox)
        Dim container As RepeaterItem = CType(textBox.BindingContainer, RepeaterItem)
        textBox.Text = Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Value"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden key for the Other page's items, so each edited value can be matched to its entry on
    ''' postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As Global.TCAdmin.SDK.Web.UI.HiddenField
        Dim hidden As New Global.TCAdmin.SDK.Web.UI.HiddenField()
        hidden.TemplateControl = Me
        hidden.ID = "HiddenFieldKey"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control30
        Return hidden
    End Function

    Public Sub __DataBinding__control30(ByVal sender As Object, ByVal e As EventArgs)
        Dim hidden As Global.TCAdmin.SDK.Web.UI.HiddenField = CType(sender, Global.TCAdmin.SDK.Web.UI.HiddenField)
        Dim container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
        hidden.Value = Convert.ToString(System.Web.UI.DataBinder.Eval(container, "DataItem.Key"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Identical to the Controls-page link except for CommandArgument "Other" and the tooltip text.
    ''' The shared AutoTranslateItem handler can use CommandArgument to tell which repeater the
    ''' click came from.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim button As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        button.TemplateControl = Me
        button.SkinID = "LinkButton"
        button.ApplyStyleSheetSkin(Me.Page)
        button.ID = "LinkButtonAutoTranslate"
        button.Text = "[ Auto Translate ]"
        button.Visible = False
        button.ToolTip = "Translate automatically using the Google translation service."
        button.CommandName = "Translate"
        button.CommandArgument = "Other"
        RemoveHandler button.Click, AddressOf Me.AutoTranslateItem
        AddHandler button.Click, AddressOf Me.AutoTranslateItem
        RemoveHandler button.Load, AddressOf Me.LinkButtonLoad
        AddHandler button.Load, AddressOf Me.LinkButtonLoad
        Return button
    End Function

    ''' <summary>
    ''' Same three-row item layout as the Controls repeater, built from the Other page's builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">"))
        Dim labelOriginalName As Global.TCAdmin.SDK.Web.UI.Label = __BuildControl__control26()
        parser.AddParsedSubObject(labelOriginalName)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
        Dim labelOriginalValue As Global.TCAdmin.SDK.Web.UI.Label = __BuildControl__control27()
        parser.AddParsedSubObject(labelOriginalValue)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName Top"">"))
        Dim labelName As Global.TCAdmin.SDK.Web.UI.Label = __BuildControl__control28()
        parser.AddParsedSubObject(labelName)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
        Dim textBoxValue As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControl__control29()
        parser.AddParsedSubObject(textBoxValue)
        Dim hiddenFieldKey As Global.TCAdmin.SDK.Web.UI.HiddenField = __BuildControl__control30()
        parser.AddParsedSubObject(hiddenFieldKey)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName""></td>" & vbCrLf & "                                    <td class=""FieldValue"">"))
        Dim linkButtonAutoTranslate As Global.TCAdmin.SDK.Web.UI.LinkButton = __BuildControl__control31()
        parser.AddParsedSubObject(linkButtonAutoTranslate)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Footer for RepeaterOther, from its own offset and length in the resource.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5830, 293, True))
    End Sub

    ''' <summary>
    ''' The ID "RepeaterOther" must match the update target in the third Ajax setting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRepeaterOther() As Repeater
        Dim repeater As New Repeater()
        RepeaterOther = repeater
        repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control24))
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control25))
        repeater.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control32))
        repeater.ID = "RepeaterOther"
        Return repeater
    End Function

    ''' <summary>
    ''' Right pane of the Other splitter, holding RepeaterOther.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPane2() As RadPane
        Dim pane As New RadPane()
        RadPane2 = pane
        pane.SkinID = "RadPane"
        pane.ApplyStyleSheetSkin(Me.Page)
        pane.ID = "RadPane2"
        Dim parser As System.Web.UI.IParserAccessor = pane
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Dim repeater As Repeater = __BuildControlRepeaterOther()
        parser.AddParsedSubObject(repeater)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return pane
    End Function

    ''' <summary>
    ''' The client script resizes this splitter when the multi-page's selected index is anything
    ''' other than 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitter2() As RadSplitter
        Dim splitter As New RadSplitter()
        RadSplitter2 = splitter
        splitter.SkinID = "RadSplitter"
        splitter.ApplyStyleSheetSkin(Me.Page)
        splitter.ID = "RadSplitter2"
        splitter.BorderSize = 0
        splitter.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        splitter.VisibleDuringInit = False
        splitter.PanesBorderSize = 0
        Dim parser As System.Web.UI.IParserAccessor = splitter
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim leftPane As RadPane = __BuildControlRadPane1()
        parser.AddParsedSubObject(leftPane)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim splitBar As RadSplitBar = __BuildControlRadSplitBar2()
        parser.AddParsedSubObject(splitBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        Dim rightPane As RadPane = __BuildControlRadPane2()
        parser.AddParsedSubObject(rightPane)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return splitter
    End Function

    ''' <summary>
    ''' Second page view. Its ID is the target of TabOther's PageViewID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewWebFormOther() As RadPageView
        Dim pageView As New RadPageView()
        PageViewWebFormOther = pageView
        pageView.SkinID = "RadPageView"
        pageView.ApplyStyleSheetSkin(Me.Page)
        pageView.ID = "PageViewWebFormOther"
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim splitter As RadSplitter = __BuildControlRadSplitter2()
        parser.AddParsedSubObject(splitter)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return pageView
    End Function

    ''' <summary>
    ''' Page views are added in order, Controls then Other, which gives them indexes 0 and 1. The
    ''' tab order and the client script's selectedIndex==0 test both depend on this order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageWebFormDetails() As RadMultiPage
        Dim multiPage As New RadMultiPage()
        RadMultiPageWebFormDetails = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageWebFormDetails"
        multiPage.SelectedIndex = 0
        Dim parser As System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim controlsView As RadPageView = __BuildControlPageViewWebFormControls()
        parser.AddParsedSubObject(controlsView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim otherView As RadPageView = __BuildControlPageViewWebFormOther()
        parser.AddParsedSubObject(otherView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    ''' <summary>
    ''' The outer panel wraps the header fields, the tab strip, the toolbar and the multi-page. Its
    ''' markup begins with a literal read from the string resource, followed by the caption and
    ''' value cells built here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6123, 268, True))
        Dim languageLabel As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSelectedLanguage()
        parser.AddParsedSubObject(languageLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
        Dim languageDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSelectedLanguageDisplay()
        parser.AddParsedSubObject(languageDisplayLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">"))
        Dim webFormsLabel As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelWebForms()
        parser.AddParsedSubObject(webFormsLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                <td class=""FieldValue"">"))
        Dim webFormsList As Global.TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListWebForms()
        parser.AddParsedSubObject(webFormsList)
        ' This literal closes the header table and adds a full-width spacer row before the tab
        ' strip.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "        "))
        Dim tabStrip As RadTabStrip = __BuildControlRadTabStripLanguageDetails()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        ' The closing div separates the header block (fields, tabs and toolbar) from the
        ' multi-page that follows.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        Dim multiPage As RadMultiPage = __BuildControlRadMultiPageWebFormDetails()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return panel
    End Function

    ''' <summary>
    ''' The root children are added in this order: Ajax proxy, script block, then the content panel.
    ''' The whole tree is built before the control takes part in later page events.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_translatewebforms_ascx)
        Dim ajaxManager As RadAjaxManagerProxy = __BuildControlRadAjaxManager1()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim scriptBlock As RadScriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim container As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        parser.AddParsedSubObject(container)
    End Sub

    ''' <summary>
    ''' The base initialization runs first. The resource pointer must be set before
    ''' __BuildControlTree, because every CreateResourceBasedLiteralControl call reads from it;
    ''' building the tree first would leave those literals with no source text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
