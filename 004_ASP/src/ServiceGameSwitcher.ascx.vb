' Builds, in code, the complete control tree of the game-switcher user control, so that the page
' gets an object graph instead of parsing markup at request time. FrameworkInitialize first points
' the control at a string resource that the constructor loads once per class. It then calls
' __BuildControlTree, which builds each child through its own builder function, top down, and adds
' the children in render order. The builders also store every named child in a field of the base
' class, and that code works with those fields. A Telerik Ajax proxy is wired so that four radio
' buttons refresh only their own panel.
Imports TCAdmin.Interface
Imports TCAdmin.Interface.Common
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Database
Imports TCAdmin.SDK.Misc
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Web.UI
Imports Telerik.Web.UI
Imports Web.Base
Imports Web.GameHosting

Namespace ASP
''' <summary>
''' Markup-backed subclass of ServiceGameSwitcher1. The base class supplies the fields that the
''' builders fill (PanelConfig, DropDownListSwitchTo, RadioButtonSwitchNow and the rest), and this
''' class only creates, configures and nests those controls.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_servicegameswitcher_ascx
    Inherits ServiceGameSwitcher1

    ''' <summary>
    ''' Shared by every instance of the class. It becomes True after the first constructor has read
    ''' the string resource, so later instances skip the read.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the string resource block returned by ReadStringResource. It is shared across
    ''' instances and handed to SetStringResourcePointer in FrameworkInitialize, where
    ''' CreateResourceBasedLiteralControl reads markup slices from it.
    ''' </summary>
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' The path is set before anything else so that relative URLs and resource lookups resolve
        ' against the control's own location rather than the hosting page's.
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceGameSwitcher.ascx"
        ' Only the first construction loads the resource. All later instances reuse the cached
        ' object, which has to stay in place because FrameworkInitialize passes it on every
        ' request.
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Typed view of the request's profile. CType throws if Context.Profile is not a
    ''' DefaultProfile.
    ''' </summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers by method name (such as Page_Load),
    ''' so any event handling has to be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Casts the running application object to global_asax. CType throws InvalidCastException if
    ''' the application instance has another type.
    ''' </summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    ''' <summary>
    ''' Target of the DefaultValues Ajax setting: a postback from that radio button refreshes only
    ''' PanelConfig. The string must equal the ID assigned in __BuildControlPanelConfig, or the
    ''' update silently finds nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatedDefaultValues() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PanelConfig"
        ' Unit.Empty leaves the Ajax wrapper around the updated panel without a fixed height, so
        ' it sizes to its content.
        ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlUpdatedListDefaultValues(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControlUpdatedDefaultValues()
        controls.Add(updated)
    End Sub

    ''' <summary>
    ''' Pairs the trigger RadioButtonDefaultValues with its updated-control list. The trigger ID has
    ''' to match the ID given in __BuildControlRadioButtonDefaultValues.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSettingDefaultValues() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadioButtonDefaultValues"
        Me.__BuildControlUpdatedListDefaultValues(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatedConfigEditor() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PanelConfig"
        ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlUpdatedListConfigEditor(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControlUpdatedConfigEditor()
        controls.Add(updated)
    End Sub

    ''' <summary>
    ''' Same mapping for RadioButtonConfigEditor. Both "switch using" radio buttons refresh the same
    ''' PanelConfig, because that panel holds the settings area they affect.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSettingConfigEditor() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadioButtonConfigEditor"
        Me.__BuildControlUpdatedListConfigEditor(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' The schedule radio buttons (Now / At the specified time) refresh PanelAdvanced instead of
    ''' PanelConfig, which keeps each tab's partial updates inside its own page view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatedSwitchNow() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PanelAdvanced"
        ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlUpdatedListSwitchNow(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControlUpdatedSwitchNow()
        controls.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSettingSwitchNow() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadioButtonSwitchNow"
        Me.__BuildControlUpdatedListSwitchNow(setting.UpdatedControls)
        Return setting
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatedSwitchTime() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "PanelAdvanced"
        ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlUpdatedListSwitchTime(ByVal controls As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControlUpdatedSwitchTime()
        controls.Add(updated)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSettingSwitchTime() As Telerik.Web.UI.AjaxSetting
        Dim setting As New Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "RadioButtonSwitchTime"
        Me.__BuildControlUpdatedListSwitchTime(setting.UpdatedControls)
        Return setting
    End Function

    ''' <summary>
    ''' Adds four settings in a fixed order: DefaultValues and ConfigEditor map to PanelConfig, and
    ''' SwitchNow and SwitchTime map to PanelAdvanced. A trigger that is not listed here, such as
    ''' DropDownListSwitchTo, has no Ajax mapping in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlAjaxSettings(ByVal settings As Telerik.Web.UI.AjaxSettingsCollection)
        Dim settingDefaultValues As Telerik.Web.UI.AjaxSetting = Me.__BuildControlSettingDefaultValues()
        settings.Add(settingDefaultValues)
        Dim settingConfigEditor As Telerik.Web.UI.AjaxSetting = Me.__BuildControlSettingConfigEditor()
        settings.Add(settingConfigEditor)
        Dim settingSwitchNow As Telerik.Web.UI.AjaxSetting = Me.__BuildControlSettingSwitchNow()
        settings.Add(settingSwitchNow)
        Dim settingSwitchTime As Telerik.Web.UI.AjaxSetting = Me.__BuildControlSettingSwitchTime()
        settings.Add(settingSwitchTime)
    End Sub

    ''' <summary>
    ''' The proxy lets this user control contribute Ajax settings to a RadAjaxManager on the hosting
    ''' page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
        Dim ctrl As New Telerik.Web.UI.RadAjaxManagerProxy()
        ' The field is assigned before configuration so the base class can reach the proxy by
        ' name. The same pattern repeats in every builder below.
        Me.RadAjaxManagerProxy1 = ctrl
        ctrl.ID = "RadAjaxManagerProxy1"
        Me.__BuildControlAjaxSettings(ctrl.AjaxSettings)
        Return ctrl
    End Function

    ''' <summary>
    ''' First tab of the strip. Because its PageViewID is PageViewConfig, selecting it shows the
    ''' configuration page view inside RadMultiPageSwitch.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabConfig() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabConfig = ctrl
        ' No SkinID is set here, so the theme's default skin for RadTab (if any) is applied.
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The tab's ID is written through the attribute accessor rather than by assigning an ID
        ' property.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabConfig")
        ctrl.Text = "Configuration"
        ' Links the tab to the page view by ID string. Renaming either side breaks tab-to-page
        ' switching.
        ctrl.PageViewID = "PageViewConfig"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabAdvanced() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabAdvanced = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabAdvanced")
        ctrl.Text = "Advanced"
        ctrl.PageViewID = "PageViewAdvanced"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTabs(ByVal tabs As Telerik.Web.UI.RadTabCollection)
        Dim tabConfigCtrl As Telerik.Web.UI.RadTab = Me.__BuildControlTabConfig()
        tabs.Add(tabConfigCtrl)
        Dim tabAdvancedCtrl As Telerik.Web.UI.RadTab = Me.__BuildControlTabAdvanced()
        tabs.Add(tabAdvancedCtrl)
    End Sub

    ''' <summary>
    ''' The tab strip drives the multipage: MultiPageID binds it to RadMultiPageSwitch, and each
    ''' tab's PageViewID chooses which view becomes visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripSwitch() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripSwitch = ctrl
        ctrl.SkinID = "RadTabStrip"
        ' SkinID is set before ApplyStyleSheetSkin because the skin lookup uses SkinID. Setting it
        ' afterwards would leave the control on the default skin.
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripSwitch"
        ctrl.MultiPageID = "RadMultiPageSwitch"
        ' Index 0 selects the Configuration tab, which agrees with
        ' RadMultiPageSwitch.SelectedIndex = 0 and PageViewConfig.Selected, so the strip and the
        ' visible page start in step.
        ctrl.SelectedIndex = 0
        Me.__BuildControlTabs(ctrl.Tabs)
        Return ctrl
    End Function

    ''' <summary>
    ''' Nested user control created with New rather than LoadControl, so it has to be initialized
    ''' against the page explicitly before it joins the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = ctrl
        ' Attaches the user control to the page, which lets it build its own child tree when it is
        ' added.
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSwitchTo() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelSwitchTo = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSwitchTo"
        ctrl.Text = "Switch to:"
        ' With view state off, the label's text is re-established from this builder on every
        ' request, and any runtime change to it is lost on the next postback.
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    ''' <summary>
    ''' The game selector. It starts empty here, so its items have to come from the base class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListSwitchTo() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListSwitchTo = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListSwitchTo"
        ctrl.ToolTip = "Select the game you want to switch to."
        ' Any change of selection posts the form back immediately, so the switch form can react to
        ' the chosen game.
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSwitchUsing() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelSwitchUsing = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSwitchUsing"
        ctrl.EnableViewState = False
        ctrl.Text = "Switch Using:"
        Return ctrl
    End Function

    ''' <summary>
    ''' Server-side table cell with the FieldName class. The whitespace literals around the label
    ''' reproduce the markup's indentation in the HTML output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellSwitchUsingName() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        label = Me.__BuildControlLabelSwitchUsing()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    ''' <summary>
    ''' First option of the "SwitchUsing" group. It starts checked, so a fresh form defaults to
    ''' switching with default values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDefaultValues() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonDefaultValues = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonDefaultValues"
        ' AutoPostBack together with the Ajax setting for this ID means a click refreshes
        ' PanelConfig through Ajax instead of reloading the whole page.
        ctrl.AutoPostBack = True
        ctrl.Checked = True
        ' The shared GroupName makes this button and RadioButtonConfigEditor mutually exclusive in
        ' the browser.
        ctrl.GroupName = "SwitchUsing"
        ctrl.Text = "Default values"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonConfigEditor() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonConfigEditor = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonConfigEditor"
        ctrl.AutoPostBack = True
        ctrl.GroupName = "SwitchUsing"
        ctrl.Text = "Configuration editor"
        Return ctrl
    End Function

    ''' <summary>
    ''' Value cell holding both SwitchUsing radio buttons side by side, the default-values button
    ''' first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCellSwitchUsingValue() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim radioDefaultValues, radioConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        radioDefaultValues = Me.__BuildControlRadioButtonDefaultValues()
        parser.AddParsedSubObject(radioDefaultValues)
        radioConfigEditor = Me.__BuildControlRadioButtonConfigEditor()
        parser.AddParsedSubObject(radioConfigEditor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlCellsSwitchUsing(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellSwitchUsingName()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControlCellSwitchUsingValue()
        cells.Add(valueCell)
    End Sub

    ''' <summary>
    ''' A server-side row with its own ID, so code can show or hide the whole "Switch Using" line as
    ''' a unit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRSwitchUsing() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRSwitchUsing = row
        row.ID = "TRSwitchUsing"
        Me.__BuildControlCellsSwitchUsing(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Holder for switch settings that are added at runtime. Nothing is placed inside it here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSwitchSettings() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderSwitchSettings = ctrl
        ctrl.ID = "PlaceHolderSwitchSettings"
        ' Turning view state off on the holder also turns it off for the children, so any controls
        ' added into it get no view state and have to be recreated on each request.
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Body of the Configuration tab. Its output interleaves server controls with raw HTML strings
    ''' that open and close table cells and rows around them, so the fragment order has to stay
    ''' exactly as written.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelConfig() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        Me.PanelConfig = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelConfig"
        Dim labelSwitchToCtrl As TCAdmin.SDK.Web.UI.Label
        Dim dropDownSwitchToCtrl As TCAdmin.SDK.Web.UI.DropDownList
        Dim rowSwitchUsing As System.Web.UI.HtmlControls.HtmlTableRow
        Dim placeHolderCtrl As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' Emits 339 characters of markup starting at offset 0 of the shared string resource. This
        ' is why SetStringResourcePointer has to run before the tree is built.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 339, True))
        labelSwitchToCtrl = Me.__BuildControlLabelSwitchTo()
        parser.AddParsedSubObject(labelSwitchToCtrl)
        ' Closes the name cell that holds LabelSwitchTo and opens the value cell for the dropdown.
        ' The tags balance only together with the preceding resource slice.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        dropDownSwitchToCtrl = Me.__BuildControlDropDownListSwitchTo()
        parser.AddParsedSubObject(dropDownSwitchToCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        rowSwitchUsing = Me.__BuildControlTRSwitchUsing()
        parser.AddParsedSubObject(rowSwitchUsing)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        placeHolderCtrl = Me.__BuildControlPlaceHolderSwitchSettings()
        parser.AddParsedSubObject(placeHolderCtrl)
        ' Ends with a spacer row and the closing table tag, which completes the table whose start
        ' comes from the resource slice.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewConfig() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewConfig = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewConfig"
        ' Marks this view as the visible one on first render, consistent with the multipage's
        ' SelectedIndex of 0.
        ctrl.Selected = True
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        panel = Me.__BuildControlPanelConfig()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelScheduleSwitch() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelScheduleSwitch = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelScheduleSwitch"
        ctrl.EnableViewState = False
        ctrl.Text = "Switch:"
        Return ctrl
    End Function

    ''' <summary>
    ''' Default schedule choice, checked initially. It shares the "SwitchSchedule" group with
    ''' RadioButtonSwitchTime, which is independent of the "SwitchUsing" group on the other tab.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSwitchNow() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonSwitchNow = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonSwitchNow"
        ctrl.Checked = True
        ctrl.GroupName = "SwitchSchedule"
        ctrl.Text = "Now"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    ''' <summary>
    ''' Alternative schedule choice. Its AutoPostBack triggers the Ajax refresh of PanelAdvanced
    ''' defined in the proxy settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSwitchTime() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonSwitchTime = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonSwitchTime"
        ctrl.GroupName = "SwitchSchedule"
        ctrl.Text = "At the specified time"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreateTime() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        Me.LabelCreateTime = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCreateTime"
        ctrl.EnableViewState = False
        ctrl.Text = "Switch Time:"
        Return ctrl
    End Function

    ''' <summary>
    ''' Date and time picker user control. Like the toolbar, it is created with New and so needs
    ''' InitializeAsUserControl before it is added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeSwitchTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        Me.DateTimeSwitchTime = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "DateTimeSwitchTime"
        Return ctrl
    End Function

    ''' <summary>
    ''' Body of the Advanced tab: a schedule row with the two radio buttons, then a switch-time row
    ''' with the date picker, wrapped in raw table markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelAdvanced() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        Me.PanelAdvanced = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAdvanced"
        Dim labelScheduleCtrl As TCAdmin.SDK.Web.UI.Label
        Dim radioNow, radioTime As TCAdmin.SDK.Web.UI.RadioButton
        Dim labelTimeCtrl As TCAdmin.SDK.Web.UI.Label
        Dim dateTimeCtrl As interface_base_usercontrols_objectselection_datetime_ascx
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' Reads the next 339 characters of the resource, at offset 339, the slice right after the
        ' one PanelConfig uses (0 to 338). Both offsets depend on the same resource layout.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(339, 339, True))
        labelScheduleCtrl = Me.__BuildControlLabelScheduleSwitch()
        parser.AddParsedSubObject(labelScheduleCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        radioNow = Me.__BuildControlRadioButtonSwitchNow()
        parser.AddParsedSubObject(radioNow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        radioTime = Me.__BuildControlRadioButtonSwitchTime()
        parser.AddParsedSubObject(radioTime)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelTimeCtrl = Me.__BuildControlLabelCreateTime()
        parser.AddParsedSubObject(labelTimeCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        dateTimeCtrl = Me.__BuildControlDateTimeSwitchTime()
        parser.AddParsedSubObject(dateTimeCtrl)
        ' Closes the switch-time row and appends a spacer row before the table ends.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "         "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Second page view. It is not marked Selected, so it stays hidden until the Advanced tab is
    ''' chosen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewAdvanced() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewAdvanced = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewAdvanced"
        Dim panel As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        panel = Me.__BuildControlPanelAdvanced()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Container of the two page views, in the same order as the tabs. Index 0 here lines up with
    ''' tab index 0 in RadTabStripSwitch.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageSwitch() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageSwitch = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageSwitch"
        ctrl.SelectedIndex = 0
        ' Auto shows scrollbars only when a page view's content overflows its area.
        ctrl.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.Auto
        Dim pageConfig, pageAdvanced As Telerik.Web.UI.RadPageView
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        pageConfig = Me.__BuildControlPageViewConfig()
        parser.AddParsedSubObject(pageConfig)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        pageAdvanced = Me.__BuildControlPageViewAdvanced()
        parser.AddParsedSubObject(pageAdvanced)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    ''' <summary>
    ''' Outer panel. The tab strip and toolbar sit inside a div, and the multipage follows it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim tabStrip As Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Telerik.Web.UI.RadMultiPage
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        tabStrip = Me.__BuildControlRadTabStripSwitch()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        toolBar = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        multiPage = Me.__BuildControlRadMultiPageSwitch()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    ''' <summary>
    ''' The root builder. The Ajax proxy is added before the container, followed by a blank-line
    ''' literal, so the output begins with the proxy and then the whole visible panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal ctrl As interface_gamehosting_usercontrols_servicegameswitcher_ascx)
        Dim proxy As Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManagerProxy1()
        Dim container As TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(proxy)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        container = Me.__BuildControlPanelContainer()
        parser.AddParsedSubObject(container)
    End Sub

    ''' <summary>
    ''' The order matters: the base initialization runs first, then the resource pointer is set,
    ''' then the tree is built. The resource-based literals inside the build would have nothing to
    ''' read if the pointer were set later.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Offset 0 here is the base position in the shared block, and the literal offsets 0 and
        ' 339 are counted from it.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
