Option Strict On
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Web.UI

Namespace ASP
Public Class interface_taskscheduler_usercontrols_recurringtaskdetails_ascx
    Inherits Global.Web.TaskScheduler.RecurringTaskDetails

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/TaskScheduler/UserControls/RecurringTaskDetails.ascx"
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
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabGeneralSettings() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabGeneralSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Schedule"
        ctrl.PageViewID = "PageViewTaskSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabGeneralSettings")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabActions() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabActions = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Actions"
        ctrl.PageViewID = "PageViewActions"
        CType(ctrl, IAttributeAccessor).SetAttribute("ID", "TabActions")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tabGeneral As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabGeneralSettings()
        __ctrl.Add(tabGeneral)
        Dim tabActionsItem As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabActions()
        __ctrl.Add(tabActionsItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripTaskSettings() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripTaskSettings = ctrl
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripTaskSettings"
        ctrl.MultiPageID = "RadMultiPageTaskSettings"
        ctrl.SelectedIndex = 0
        Me.__BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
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

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxName"
        ctrl.ToolTip = "The recurring task's name."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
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

    <DebuggerNonUserCode()>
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

    <DebuggerNonUserCode()>
    Private Function __BuildControlTrigger1() As interface_taskscheduler_usercontrols_trigger_ascx
        Dim ctrl As New interface_taskscheduler_usercontrols_trigger_ascx()
        Me.Trigger1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Trigger1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim ctrl As New interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "RecordInformation1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewTaskSettings() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewTaskSettings = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewTaskSettings"
        ctrl.Selected = True
        Dim labelNameCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxNameCtrl As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim validatorCtrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim checkBoxCtrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim triggerCtrl As interface_taskscheduler_usercontrols_trigger_ascx
        Dim recordInformationCtrl As interface_base_usercontrols_recordinformation_ascx
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 311, True))
        labelNameCtrl = Me.__BuildControlLabelName()
        parser.AddParsedSubObject(labelNameCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        textBoxNameCtrl = Me.__BuildControlTextBoxName()
        parser.AddParsedSubObject(textBoxNameCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div class=""Validator"">"))
        validatorCtrl = Me.__BuildControlRequiredFieldValidatorName()
        parser.AddParsedSubObject(validatorCtrl)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </td>                    " & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        checkBoxCtrl = Me.__BuildControlCheckBoxEnabled()
        parser.AddParsedSubObject(checkBoxCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        triggerCtrl = Me.__BuildControlTrigger1()
        parser.AddParsedSubObject(triggerCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        recordInformationCtrl = Me.__BuildControlRecordInformation1()
        parser.AddParsedSubObject(recordInformationCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As interface_base_usercontrols_grid_grid_ascx
        Dim ctrl As New interface_base_usercontrols_grid_grid_ascx()
        Me.GridActions = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "GridActions"
        ctrl.CanAddNew = True
        ctrl.EnableCache = False
        ctrl.EnableExport = False
        ctrl.EnableFiltering = False
        ctrl.EnableGridSettings = False
        ctrl.EnablePaging = False
        ctrl.ShowFooter = True
        ctrl.ShowHeader = True
        ctrl.EnableRefresh = False
        ctrl.EnableSorting = False
        ctrl.AlwaysShowMessage = False
        ctrl.EnableGrouping = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewActions() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewActions = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewActions"
        Dim gridCtrl As interface_base_usercontrols_grid_grid_ascx
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        gridCtrl = Me.__BuildControlGridActions()
        parser.AddParsedSubObject(gridCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageTaskSettings() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageTaskSettings = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageTaskSettings"
        ctrl.SelectedIndex = 0
        Dim pageViewSettings, pageViewActionsCtrl As Global.Telerik.Web.UI.RadPageView
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        pageViewSettings = Me.__BuildControlPageViewTaskSettings()
        parser.AddParsedSubObject(pageViewSettings)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        pageViewActionsCtrl = Me.__BuildControlPageViewActions()
        parser.AddParsedSubObject(pageViewActionsCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim tabStripCtrl As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBarCtrl As interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPageCtrl As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        tabStripCtrl = Me.__BuildControlRadTabStripTaskSettings()
        parser.AddParsedSubObject(tabStripCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        toolBarCtrl = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBarCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        multiPageCtrl = Me.__BuildControlRadMultiPageTaskSettings()
        parser.AddParsedSubObject(multiPageCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_taskscheduler_usercontrols_recurringtaskdetails_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
