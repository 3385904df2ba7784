' Builds the fixed control tree of a service reinstall form and connects each control to a member
' field inherited from Web.GameHosting.ServiceReinstall1, so code in that base class can read and
' change them. FrameworkInitialize points the control at a string resource that is shared by every
' instance and then calls __BuildControlTree. That method builds an AJAX manager proxy, followed
' by a header panel that holds a tab strip, a toolbar and a multi-page with two page views. The
' Configuration view chooses how to reinstall, using default values or the configuration editor,
' and the Advanced view schedules the reinstall for now or for a chosen time. Tabs, page views and
' AJAX settings refer to each other only by string IDs, so those strings must stay in step with
' the IDs set in the builder methods.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_servicereinstall_ascx
        Inherits Global.Web.GameHosting.ServiceReinstall1

        ''' <summary>
        ''' Shared flag that makes the string resource load only once per application domain rather
        ''' than once per instance; every later instance reuses the same __stringResource object.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the resource that ReadStringResource returns. FrameworkInitialize passes it to
        ''' SetStringResourcePointer, and both CreateResourceBasedLiteralControl calls read their
        ''' markup from it.
        ''' </summary>
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceReinstall.ascx"
            ' The first instance loads the resource and sets the flag; later constructors skip the
            ' read because the flag is already True.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Exposes the request's profile as DefaultProfile; the CType throws InvalidCastException
        ''' if Context.Profile is of any other type.
        ''' </summary>
        Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False stops ASP.NET from binding handlers by name, such as Page_Load, so any
        ''' handler in the base class must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Casts the running application object to global_asax; like Profile, this cast throws if
        ''' the application instance is a different type.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxUpdatedControl
            ' Marks PanelConfig as a target that AJAX requests refresh; the ControlID string must
            ' equal the ID given to the panel in __BuildControlPanelConfig.
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelConfig"
            ' An empty Unit leaves the height of the updating panel unset instead of forcing a
            ' size.
            ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            ' Each updated-controls collection here gets exactly one target.
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ' A change of the Default values radio button, which posts back automatically,
            ' refreshes only PanelConfig, because that panel holds the radio buttons and the
            ' settings placeholder.
            ctrl.AjaxControlID = "RadioButtonDefaultValues"
            Me.__BuildControl__control4(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelConfig"
            ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control8()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ' The Configuration editor radio button refreshes the same PanelConfig, so either
            ' choice in the ReinstallUsing group redraws the configuration area.
            ctrl.AjaxControlID = "RadioButtonConfigEditor"
            Me.__BuildControl__control7(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ' The scheduling radio buttons target PanelAdvanced instead, which holds the date-time
            ' picker for a timed reinstall.
            ctrl.ControlID = "PanelAdvanced"
            ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control11()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ' Pairs RadioButtonReinstallNow with PanelAdvanced; with RadioButtonReinstallTime
            ' below, both ReinstallSchedule choices refresh the Advanced panel.
            ctrl.AjaxControlID = "RadioButtonReinstallNow"
            Me.__BuildControl__control10(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            ctrl.ControlID = "PanelAdvanced"
            ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control14()
            __ctrl.Add(updated)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As New Telerik.Web.UI.AjaxSetting()
            ctrl.AjaxControlID = "RadioButtonReinstallTime"
            Me.__BuildControl__control13(ctrl.UpdatedControls)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            ' Adds four AJAX settings: two for the ReinstallUsing radio buttons, which target
            ' PanelConfig, and two for the ReinstallSchedule radio buttons, which target
            ' PanelAdvanced.
            Dim settingDefaultValues As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
            __ctrl.Add(settingDefaultValues)
            Dim settingConfigEditor As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control6()
            __ctrl.Add(settingConfigEditor)
            Dim settingReinstallNow As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control9()
            __ctrl.Add(settingReinstallNow)
            Dim settingReinstallTime As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control12()
            __ctrl.Add(settingReinstallTime)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
            Dim ctrl As New Telerik.Web.UI.RadAjaxManagerProxy()
            ' Assigns the inherited field before the settings are filled so the base class sees
            ' the same proxy instance that goes into the tree.
            Me.RadAjaxManagerProxy1 = ctrl
            ctrl.ID = "RadAjaxManagerProxy1"
            ' Fills the proxy's AjaxSettings collection in place instead of assigning a new
            ' collection.
            Me.__BuildControl__control2(ctrl.AjaxSettings)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabConfig() As Telerik.Web.UI.RadTab
            Dim ctrl As New Telerik.Web.UI.RadTab()
            ' Stores the tab in the inherited field so base class code can change or hide it.
            Me.TabConfig = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ' Sets the tab's ID through IAttributeAccessor rather than the ID property, so it is
            ' stored as an attribute of the tab item.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabConfig")
            ctrl.Text = "Configuration"
            ' Links this tab to the page view whose ID is PageViewConfig; clicking the tab shows
            ' that view inside the multi-page named by the strip.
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
            ' Links the Advanced tab to PageViewAdvanced; if either ID string changes, the tab no
            ' longer finds its view.
            ctrl.PageViewID = "PageViewAdvanced"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            ' The tabs are added in the order Configuration then Advanced, so index 0 is
            ' Configuration, and the SelectedIndex settings on the strip and the multi-page depend
            ' on that.
            Dim tabConfigItem As Telerik.Web.UI.RadTab = Me.__BuildControlTabConfig()
            __ctrl.Add(tabConfigItem)
            Dim tabAdvancedItem As Telerik.Web.UI.RadTab = Me.__BuildControlTabAdvanced()
            __ctrl.Add(tabAdvancedItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripReinstall() As Telerik.Web.UI.RadTabStrip
            Dim ctrl As New Telerik.Web.UI.RadTabStrip()
            Me.RadTabStripReinstall = ctrl
            ctrl.SkinID = "RadTabStrip"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadTabStripReinstall"
            ' Links the strip to RadMultiPageReinstall by ID; the tab PageViewID values are
            ' resolved against that multi-page.
            ctrl.MultiPageID = "RadMultiPageReinstall"
            ' Index 0 selects the Configuration tab, which matches SelectedIndex 0 on the
            ' multi-page and Selected = True on PageViewConfig, so all three start on the same
            ' view.
            ctrl.SelectedIndex = 0
            Me.__BuildControl__control15(ctrl.Tabs)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            ' Creates the toolbar user control directly; InitializeAsUserControl must run with the
            ' page before the control is used so that it builds its own tree against this page.
            Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
            Me.TabToolBar1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "TabToolBar1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelReinstallUsing() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelReinstallUsing = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelReinstallUsing"
            ' View state is off, so the label text comes back from this builder on every request,
            ' and any Text set at run time has to be applied again on each request.
            ctrl.EnableViewState = False
            ctrl.Text = "Reinstall Using:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As System.Web.UI.HtmlControls.HtmlTableCell
            ' Name cell of the Reinstall Using row; the FieldName class is shared with the name
            ' cells in the Advanced panel markup.
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim labelControl As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' Whitespace literals keep the rendered HTML indented and have no effect on behaviour.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            labelControl = Me.__BuildControlLabelReinstallUsing()
            parser.AddParsedSubObject(labelControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonDefaultValues() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            ' Each radio button is stored in an inherited field so the base class can read which
            ' reinstall source the user chose.
            Me.RadioButtonDefaultValues = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonDefaultValues"
            ' AutoPostBack submits as soon as the choice changes; through the AJAX setting for
            ' this ID, the request refreshes PanelConfig.
            ctrl.AutoPostBack = True
            ' Default values starts checked; the shared GroupName ReinstallUsing makes it
            ' exclusive with Configuration editor, so exactly one of the two is chosen when the
            ' form first renders.
            ctrl.Checked = True
            ctrl.GroupName = "ReinstallUsing"
            ctrl.Text = "Default values"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonConfigEditor() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonConfigEditor = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonConfigEditor"
            ctrl.AutoPostBack = True
            ' Same group as Default values but not checked here, so it is selected only after user
            ' input or base class code.
            ctrl.GroupName = "ReinstallUsing"
            ctrl.Text = "Configuration editor"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            ' Value cell holding both ReinstallUsing radio buttons side by side, with no literal
            ' between them.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim radioDefaultValues, radioConfigEditor As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            radioDefaultValues = Me.__BuildControlRadioButtonDefaultValues()
            parser.AddParsedSubObject(radioDefaultValues)
            radioConfigEditor = Me.__BuildControlRadioButtonConfigEditor()
            parser.AddParsedSubObject(radioConfigEditor)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            ' The name cell is added before the value cell, so the label renders in the left
            ' column.
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control17()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control18()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRReinstallUsing() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()
            ' The row is a server control with its own ID, so the base class can reach it through
            ' TRReinstallUsing, for example to change its visibility.
            Me.TRReinstallUsing = ctrl
            ctrl.ID = "TRReinstallUsing"
            Me.__BuildControl__control16(ctrl.Cells)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderReinstallSettings() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            ' Empty container placed after the Reinstall Using row; nothing is added to it here,
            ' so any settings rows come from code elsewhere.
            Me.PlaceHolderReinstallSettings = ctrl
            ctrl.ID = "PlaceHolderReinstallSettings"
            ' With view state off, controls or values put into this placeholder are not restored
            ' on postback and must be rebuilt on each request.
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelConfig() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelConfig = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelConfig"
            Dim rowReinstallUsing As System.Web.UI.HtmlControls.HtmlTableRow
            Dim placeHolderSettings As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' The leading markup of this panel is read from the shared string resource instead of
            ' an inline literal, so this call only works after FrameworkInitialize has called
            ' SetStringResourcePointer.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3251, 257, True))
            rowReinstallUsing = Me.__BuildControlTRReinstallUsing()
            parser.AddParsedSubObject(rowReinstallUsing)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            placeHolderSettings = Me.__BuildControlPlaceHolderReinstallSettings()
            parser.AddParsedSubObject(placeHolderSettings)
            ' Ends the panel with a spacer row spanning both columns, then closes the table.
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
            ' Marks the Configuration view as the visible one at start, in line with the
            ' SelectedIndex of 0 on the strip and the multi-page.
            ctrl.Selected = True
            Dim panelConfigControl As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            panelConfigControl = Me.__BuildControlPanelConfig()
            parser.AddParsedSubObject(panelConfigControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelScheduleReinstall() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelScheduleReinstall = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelScheduleReinstall"
            ctrl.EnableViewState = False
            ctrl.Text = "Reinstall:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonReinstallNow() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            ' Inherited field through which the base class can tell an immediate reinstall from a
            ' scheduled one.
            Me.RadioButtonReinstallNow = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonReinstallNow"
            ' Now is the default schedule; the group ReinstallSchedule is separate from
            ' ReinstallUsing, so one choice in each group can be checked at the same time.
            ctrl.Checked = True
            ctrl.GroupName = "ReinstallSchedule"
            ctrl.Text = "Now"
            ' Posting back on change lets the AJAX setting redraw PanelAdvanced, which holds the
            ' reinstall time picker.
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonReinstallTime() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonReinstallTime = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonReinstallTime"
            ' Not checked by default, so the form starts with an immediate reinstall until this
            ' option is chosen.
            ctrl.GroupName = "ReinstallSchedule"
            ctrl.Text = "At the specified time"
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelCreateTime() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelCreateTime = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelCreateTime"
            ctrl.EnableViewState = False
            ' Caption for the date-time picker row in the Advanced panel.
            ctrl.Text = "Reinstall Time:"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDateTimeReinstallTime() As interface_base_usercontrols_objectselection_datetime_ascx
            Dim ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
            Me.DateTimeReinstallTime = ctrl
            ' Like the toolbar, the date-time picker is a nested user control and is initialised
            ' against the page before it receives its ID.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "DateTimeReinstallTime"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelAdvanced() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelAdvanced = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelAdvanced"
            Dim labelSchedule As Global.TCAdmin.SDK.Web.UI.Label
            Dim radioNow, radioTime As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim labelTime As Global.TCAdmin.SDK.Web.UI.Label
            Dim dateTimePicker As interface_base_usercontrols_objectselection_datetime_ascx
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' As in PanelConfig, the opening markup of the panel comes from the string resource;
            ' the literal after the schedule label then closes that label's cell.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3508, 339, True))
            labelSchedule = Me.__BuildControlLabelScheduleReinstall()
            parser.AddParsedSubObject(labelSchedule)
            ' The inline literals between controls close and open table cells and rows, so the
            ' controls and literals must stay in this order for the table to be well formed.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            radioNow = Me.__BuildControlRadioButtonReinstallNow()
            parser.AddParsedSubObject(radioNow)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            radioTime = Me.__BuildControlRadioButtonReinstallTime()
            parser.AddParsedSubObject(radioTime)
            ' Ends the schedule row and starts the row that holds the reinstall time caption and
            ' picker.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            labelTime = Me.__BuildControlLabelCreateTime()
            parser.AddParsedSubObject(labelTime)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            dateTimePicker = Me.__BuildControlDateTimeReinstallTime()
            parser.AddParsedSubObject(dateTimePicker)
            ' Closes the picker row, adds a spacer row spanning both columns and closes the
            ' Advanced table.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "         "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewAdvanced() As Telerik.Web.UI.RadPageView
            Dim ctrl As New Telerik.Web.UI.RadPageView()
            ' PageViewAdvanced is not marked Selected, so it stays hidden until the Advanced tab
            ' is chosen.
            Me.PageViewAdvanced = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewAdvanced"
            Dim panelAdvancedControl As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            panelAdvancedControl = Me.__BuildControlPanelAdvanced()
            parser.AddParsedSubObject(panelAdvancedControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadMultiPageReinstall() As Telerik.Web.UI.RadMultiPage
            Dim ctrl As New Telerik.Web.UI.RadMultiPage()
            Me.RadMultiPageReinstall = ctrl
            ctrl.SkinID = "RadMultiPage"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadMultiPageReinstall"
            ' SelectedIndex 0 picks the first page view added below, PageViewConfig, matching the
            ' tab strip's selection.
            ctrl.SelectedIndex = 0
            ' Lets the multi-page show scroll bars only when its content overflows.
            ctrl.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.Auto
            Dim pageViewConfigControl, pageViewAdvancedControl As Telerik.Web.UI.RadPageView
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            ' The page views are added in the same order as the tabs, so view index and tab index
            ' line up: 0 is Configuration and 1 is Advanced.
            pageViewConfigControl = Me.__BuildControlPageViewConfig()
            parser.AddParsedSubObject(pageViewConfigControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            pageViewAdvancedControl = Me.__BuildControlPageViewAdvanced()
            parser.AddParsedSubObject(pageViewAdvancedControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelContainer = ctrl
            ctrl.SkinID = "Panel"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelContainer"
            ' The container is flagged through the SDK panel's IsHeaderContainer property; it
            ' wraps the whole form.
            ctrl.IsHeaderContainer = True
            Dim tabStrip As Telerik.Web.UI.RadTabStrip
            Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim multiPage As Telerik.Web.UI.RadMultiPage
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' The tab strip and toolbar share one div so they render together as a header, and the
            ' multi-page follows outside that div.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabStrip = Me.__BuildControlRadTabStripReinstall()
            parser.AddParsedSubObject(tabStrip)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            toolBar = Me.__BuildControlTabToolBar1()
            parser.AddParsedSubObject(toolBar)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
            multiPage = Me.__BuildControlRadMultiPageReinstall()
            parser.AddParsedSubObject(multiPage)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicereinstall_ascx)
            ' The AJAX proxy is built before the container panel, so its settings exist before the
            ' controls they name; it is also added first, ahead of the form panel.
            Dim ajaxProxy As Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManagerProxy1()
            Dim containerPanel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The proxy and panel are added to this control itself, making them its top-level
            ' children.
            parser.AddParsedSubObject(ajaxProxy)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
            containerPanel = Me.__BuildControlPanelContainer()
            parser.AddParsedSubObject(containerPanel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialisation runs first, then the resource pointer is set, then the tree
            ' is built; building before the pointer is set would break the resource-based literals
            ' in both panels.
            MyBase.FrameworkInitialize()
            ' Reuses the shared resource loaded in the constructor, starting at offset zero, for
            ' every instance.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub

    End Class

End Namespace
