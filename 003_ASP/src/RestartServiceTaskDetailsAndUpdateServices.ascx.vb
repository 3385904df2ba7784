Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_restartservicetaskdetails_ascx
    Inherits Global.Web.GameHosting.RestartServiceTaskDetails

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/RestartServiceTaskDetails.ascx"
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
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property
    
    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabGeneralSettings() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabGeneralSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Restart Schedule"
        ctrl.PageViewID = "PageViewTaskSettings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabGeneralSettings")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabAdvanced() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabAdvanced = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Advanced Options"
        ctrl.PageViewID = "PageViewAdvanced"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabAdvanced")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim generalTab As Global.Telerik.Web.UI.RadTab = __BuildControlTabGeneralSettings()
        __ctrl.Add(generalTab)
        Dim advancedTab As Global.Telerik.Web.UI.RadTab = __BuildControlTabAdvanced()
        __ctrl.Add(advancedTab)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripTaskSettings() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripTaskSettings = ctrl
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripTaskSettings"
        ctrl.MultiPageID = "RadMultiPageTaskSettings"
        ctrl.SelectedIndex = 0
        __BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelName"
        ctrl.Text = "Name:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxName"
        ctrl.ToolTip = "The recurring task's name."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorName = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorName"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxName"
        ctrl.ValidationGroup = "RecurringTask"
        ctrl.ErrorMessage = "The recurring task's name is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnabled = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnabled"
        ctrl.Checked = True
        ctrl.Text = "Enabled"
        ctrl.ToolTip = "Enable or disable the recurring task."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTrigger1() As interface_taskscheduler_usercontrols_trigger_ascx
        Dim ctrl As New interface_taskscheduler_usercontrols_trigger_ascx()
        Me.Trigger1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Trigger1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim ctrl As New interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "RecordInformation1"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewTaskSettings() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewTaskSettings = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewTaskSettings"
        ctrl.Selected = True
        Dim nameLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim nameTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim nameValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim enabledCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim triggerCtrl As interface_taskscheduler_usercontrols_trigger_ascx
        Dim recordInformation As interface_base_usercontrols_recordinformation_ascx
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5291, 343, True))
        nameLabel = __BuildControlLabelName()
        parser.AddParsedSubObject(nameLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        nameTextBox = __BuildControlTextBoxName()
        parser.AddParsedSubObject(nameTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""Validator"">"))
        nameValidator = __BuildControlRequiredFieldValidatorName()
        parser.AddParsedSubObject(nameValidator)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5634, 268, True))
        enabledCheckBox = __BuildControlCheckBoxEnabled()
        parser.AddParsedSubObject(enabledCheckBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        triggerCtrl = __BuildControlTrigger1()
        parser.AddParsedSubObject(triggerCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        recordInformation = __BuildControlRecordInformation1()
        parser.AddParsedSubObject(recordInformation)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelAction() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAction = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelAction"
        ctrl.EnableViewState = False
        ctrl.Text = "Action:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Restart"
        item.Value = "restart"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Start"
        item.Value = "start"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Stop"
        item.Value = "stop"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim restartItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control4()
        __ctrl.Add(restartItem)
        Dim startItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control5()
        __ctrl.Add(startItem)
        Dim stopItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control6()
        __ctrl.Add(stopItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListAction() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListAction = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListAction"
        __BuildControl__control3(ctrl.Items)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCommandLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCommandLine = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCommandLine"
        ctrl.EnableViewState = False
        ctrl.Text = "Commandline:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListCommandLines() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListCommandLines = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListCommandLines"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPlayersConnected() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPlayersConnected = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPlayersConnected"
        ctrl.EnableViewState = False
        ctrl.Text = "If Players are Connected:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim playersLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        playersLabel = __BuildControlLabelPlayersConnected()
        parser.AddParsedSubObject(playersLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonForceRestart() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonForceRestart = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonForceRestart"
        ctrl.GroupName = "PlayersConnected"
        ctrl.Text = "Force restart"
        ctrl.Checked = True
        ctrl.ToolTip = "Restart the service even if players are connected."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonWaitEmpty() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonWaitEmpty = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonWaitEmpty"
        ctrl.GroupName = "PlayersConnected"
        ctrl.Text = "Wait until empty"
        ctrl.ToolTip = "Waits until the players have disconnected. This option may cause conflict with other scheduled tasks."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSkipRestart() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonSkipRestart = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonSkipRestart"
        ctrl.GroupName = "PlayersConnected"
        ctrl.Text = "Skip restart"
        ctrl.ToolTip = "The service is not restarted. The next restart time is scheduled."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim forceRestart, waitEmpty, skipRestart As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        forceRestart = __BuildControlRadioButtonForceRestart()
        parser.AddParsedSubObject(forceRestart)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        waitEmpty = __BuildControlRadioButtonWaitEmpty()
        parser.AddParsedSubObject(waitEmpty)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        skipRestart = __BuildControlRadioButtonSkipRestart()
        parser.AddParsedSubObject(skipRestart)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control8()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control9()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRPlayersConnected() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRPlayersConnected = row
        row.ID = "TRPlayersConnected"
        __BuildControl__control7(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewAdvanced() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewAdvanced = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewAdvanced"
        ctrl.Selected = False
        Dim actionLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim actionList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim commandLineLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim commandLineList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim playersRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5902, 343, True))
        actionLabel = __BuildControlLabelAction()
        parser.AddParsedSubObject(actionLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        actionList = __BuildControlDropDownListAction()
        parser.AddParsedSubObject(actionList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        commandLineLabel = __BuildControlLabelCommandLine()
        parser.AddParsedSubObject(commandLineLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        commandLineList = __BuildControlDropDownListCommandLines()
        parser.AddParsedSubObject(commandLineList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        playersRow = __BuildControlTRPlayersConnected()
        parser.AddParsedSubObject(playersRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageTaskSettings() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageTaskSettings = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageTaskSettings"
        ctrl.SelectedIndex = 0
        Dim settingsView, advancedView As Global.Telerik.Web.UI.RadPageView
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        settingsView = __BuildControlPageViewTaskSettings()
        parser.AddParsedSubObject(settingsView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        advancedView = __BuildControlPageViewAdvanced()
        parser.AddParsedSubObject(advancedView)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        tabStrip = __BuildControlRadTabStripTaskSettings()
        parser.AddParsedSubObject(tabStrip)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        toolBar = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "        "))
        multiPage = __BuildControlRadMultiPageTaskSettings()
        parser.AddParsedSubObject(multiPage)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_restartservicetaskdetails_ascx)
        Dim container As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(container)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class

<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_updateservices_ascx
    Inherits Global.Web.GameHosting.UpdateServices1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/UpdateServices.ascx"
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
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property
    
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property
    
    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_updateservices_ascx)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
