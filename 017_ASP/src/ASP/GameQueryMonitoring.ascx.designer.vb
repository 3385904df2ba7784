Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gamequerymonitoring_ascx
    Inherits Global.Web.GameHosting.GameQueryMonitoring1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameQueryMonitoring.ascx"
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

    ''' <summary>
    ''' SupportAutoEvents property.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "RadTabStripMonitoringConfig"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control5()
        __ctrl.Add(updatedControl)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As New Telerik.Web.UI.AjaxSetting()
        ctrl.AjaxControlID = "DropDownListQueryProtocol"
        Me.__BuildControl__control4(ctrl.UpdatedControls)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control3()
        __ctrl.Add(setting)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManagerProxy
        Dim ctrl As New Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = ctrl
        ctrl.ID = "RadAjaxManager1"
        Me.__BuildControl__control2(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabQueryProtocol() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabQueryProtocol = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Query Interval"
        ctrl.PageViewID = "PageViewQueryInterval"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabQueryProtocol")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabQueryDetection() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabQueryDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Query Failure Detection"
        ctrl.PageViewID = "PageViewQueryFailureDetection"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabQueryDetection")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabSlotDetection() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabSlotDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Slot Detection"
        ctrl.PageViewID = "PageViewSlotDetection"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabSlotDetection")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabPrivateDetection() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabPrivateDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Private Detection"
        ctrl.PageViewID = "PageViewPrivateDetection"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabPrivateDetection")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabBrandDetection() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabBrandDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Brand Detection"
        ctrl.PageViewID = "PageViewBrandDetection"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabBrandDetection")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabRuleDetection() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabRuleDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Rule Detection"
        ctrl.PageViewID = "PageViewRuleDetection"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabRuleDetection")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTabStats() As Telerik.Web.UI.RadTab
        Dim ctrl As New Telerik.Web.UI.RadTab()
        Me.TabStats = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Stats"
        ctrl.PageViewID = "PageViewStats"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabStats")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        __ctrl.Add(Me.__BuildControlTabQueryProtocol())
        __ctrl.Add(Me.__BuildControlTabQueryDetection())
        __ctrl.Add(Me.__BuildControlTabSlotDetection())
        __ctrl.Add(Me.__BuildControlTabPrivateDetection())
        __ctrl.Add(Me.__BuildControlTabBrandDetection())
        __ctrl.Add(Me.__BuildControlTabRuleDetection())
        __ctrl.Add(Me.__BuildControlTabStats())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripMonitoringConfig() As Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripMonitoringConfig = ctrl
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripMonitoringConfig"
        ctrl.MultiPageID = "RadMultiPageMonitoringConfig"
        ctrl.SelectedIndex = 0
        Me.__BuildControl__control6(ctrl.Tabs)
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
    Private Function __BuildControlLabelQueryInterval() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryInterval = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryInterval"
        ctrl.EnableViewState = False
        ctrl.Text = "Query Interval:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control7(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxQueryInterval() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxQueryInterval = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxQueryInterval"
        ctrl.ToolTip = "The <b>seconds</b> between queries. The default is 5 minutes (300 seconds). Set to 0 to disable."
        Me.__BuildControl__control7(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelQueryIntervalRetry() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryIntervalRetry = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryIntervalRetry"
        ctrl.EnableViewState = False
        ctrl.Text = "Query Interval Retry:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxQueryIntervalRetry() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxQueryIntervalRetry = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxQueryIntervalRetry"
        ctrl.ToolTip = "If the first query fails, the <b>seconds</b> to wait before trying again. The default is 30 seconds. If the query fails the second time the configured actions are taken. Set to 0 to disable."
        Me.__BuildControl__control8(ctrl.NumberFormat)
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
    Private Function __BuildControlPanelQueryInterval() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelQueryInterval = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelQueryInterval"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9617, 315, True))
        parser.AddParsedSubObject(Me.__BuildControlLabelQueryInterval())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxQueryInterval())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelQueryIntervalRetry())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxQueryIntervalRetry())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                "))
        parser.AddParsedSubObject(Me.__BuildControlRecordInformation1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "            "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewQueryInterval() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewQueryInterval = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewQueryInterval"
        ctrl.Selected = True
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "            "))
        parser.AddParsedSubObject(Me.__BuildControlPanelQueryInterval())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            " & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableQueryFailureDetection() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableQueryFailureDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableQueryFailureDetection"
        ctrl.Text = "Enable query failure detection"
        ctrl.ToolTip = "Enables actions to be taken when the query does not return any results."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelQueryFailureActions() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryFailureActions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryFailureActions"
        ctrl.EnableViewState = False
        ctrl.Text = "Failure Actions:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderQueryFailureActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderQueryFailureActions = ctrl
        ctrl.ID = "PlaceHolderQueryFailureActions"
        ctrl.FlagColumns = 4
        ctrl.ToolTip = "The actions to take when the query fails."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelQueryFailureScript() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryFailureScript = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryFailureScript"
        ctrl.EnableViewState = False
        ctrl.Text = "Failure Scripts:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxQueryFailureScript() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxQueryFailureScript = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.Rows = 8
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.DataTextField = "DescriptionWithOperatingSystem"
        ctrl.DataValueField = "ScriptId"
        ctrl.ID = "ListBoxQueryFailureScript"
        ctrl.ToolTip = "Scripts that are executed when the query fails."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelQueryFailureUserTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryFailureUserTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelQueryFailureUserTemplate"
        ctrl.Text = "User Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListQueryFailureUserTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListQueryFailureUserTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListQueryFailureUserTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelQueryFailureAdminTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryFailureAdminTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelQueryFailureAdminTemplate"
        ctrl.Text = "Admin Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListQueryFailureAdminTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListQueryFailureAdminTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListQueryFailureAdminTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxFailures() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxFailures = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelMaxFailures"
        ctrl.Text = "Max Failures:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control9(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxRestarts() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMaxRestarts = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxMaxRestarts"
        ctrl.ToolTip = "The maximum number of restarts when the query does not respond. Set to 0 to disable."
        Me.__BuildControl__control9(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxQueryFailuresActions() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxQueryFailuresActions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMaxQueryFailuresActions"
        ctrl.EnableViewState = False
        ctrl.Text = "Max Failures Actions:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderMaxQueryFailuresActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderMaxQueryFailuresActions = ctrl
        ctrl.ID = "PlaceHolderMaxQueryFailuresActions"
        ctrl.FlagColumns = 4
        ctrl.ToolTip = "The actions to take when the query failures reaches the maximum allowed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxQueryFailuresScript() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxQueryFailuresScript = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMaxQueryFailuresScript"
        ctrl.EnableViewState = False
        ctrl.Text = "Max Failures Scripts:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxMaxQueryFailuresScript() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxMaxQueryFailuresScript = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.Rows = 8
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.DataTextField = "DescriptionWithOperatingSystem"
        ctrl.DataValueField = "ScriptId"
        ctrl.ID = "ListBoxMaxQueryFailuresScript"
        ctrl.ToolTip = "Scripts that are executed when the query failures reaches the maximum allowed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxQueryFailuresUserTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxQueryFailuresUserTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelMaxQueryFailuresUserTemplate"
        ctrl.Text = "User Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMaxQueryFailuresUserTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListMaxQueryFailuresUserTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListMaxQueryFailuresUserTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxQueryFailuresAdminTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxQueryFailuresAdminTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelMaxQueryFailuresAdminTemplate"
        ctrl.Text = "Admin Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMaxQueryFailuresAdminTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListMaxQueryFailuresAdminTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListMaxQueryFailuresAdminTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewQueryFailureDetection() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewQueryFailureDetection = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewQueryFailureDetection"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9932, 407, True))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnableQueryFailureDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelQueryFailureActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderQueryFailureActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelQueryFailureScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlListBoxQueryFailureScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelQueryFailureUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListQueryFailureUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelQueryFailureAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListQueryFailureAdminTemplate())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10339, 292, True))
        parser.AddParsedSubObject(Me.__BuildControlLabelMaxFailures())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxMaxRestarts())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelMaxQueryFailuresActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderMaxQueryFailuresActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelMaxQueryFailuresScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlListBoxMaxQueryFailuresScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelMaxQueryFailuresUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListMaxQueryFailuresUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelMaxQueryFailuresAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListMaxQueryFailuresAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableSlotDetection() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableSlotDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableSlotDetection"
        ctrl.Text = "Enable slot detection"
        ctrl.ToolTip = "Enables actions to be taken when the slots have been increased."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelAdditionalSlotsAllowed() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAdditionalSlotsAllowed = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelAdditionalSlotsAllowed"
        ctrl.EnableViewState = False
        ctrl.Text = "Additional Allowed:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxAditionalSlotsAllowed() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxAditionalSlotsAllowed = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxAditionalSlotsAllowed"
        ctrl.ToolTip = "The number of additional slots that are allowed for this game. For example this can be used to allow an additional slot for HLTV."
        Me.__BuildControl__control10(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlotActions() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSlotActions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSlotActions"
        ctrl.EnableViewState = False
        ctrl.Text = "Actions:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSlotActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderSlotActions = ctrl
        ctrl.ID = "PlaceHolderSlotActions"
        ctrl.FlagColumns = 4
        ctrl.ToolTip = "The actions to take when the slots have been increased."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlotDetectionScript() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSlotDetectionScript = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSlotDetectionScript"
        ctrl.EnableViewState = False
        ctrl.Text = "Scripts:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxSlotDetectionScript() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxSlotDetectionScript = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.Rows = 8
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.DataTextField = "DescriptionWithOperatingSystem"
        ctrl.DataValueField = "ScriptId"
        ctrl.ID = "ListBoxSlotDetectionScript"
        ctrl.ToolTip = "Scripts that are executed when the slots have increased."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlotDetectionUserTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSlotDetectionUserTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelSlotDetectionUserTemplate"
        ctrl.Text = "User Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListSlotDetectionUserTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListSlotDetectionUserTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListSlotDetectionUserTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlotDetectionAdminTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSlotDetectionAdminTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelSlotDetectionAdminTemplate"
        ctrl.Text = "Admin Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListSlotDetectionAdminTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListSlotDetectionAdminTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListSlotDetectionAdminTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewSlotDetection() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewSlotDetection = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewSlotDetection"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10631, 407, True))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnableSlotDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelAdditionalSlotsAllowed())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxAditionalSlotsAllowed())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelSlotActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderSlotActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelSlotDetectionScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlListBoxSlotDetectionScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelSlotDetectionUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListSlotDetectionUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelSlotDetectionAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListSlotDetectionAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnablePrivateDetection() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnablePrivateDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnablePrivateDetection"
        ctrl.Text = "Enable private detection"
        ctrl.ToolTip = "Enables actions to be taken when the service changes from private to public."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateActions() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPrivateActions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPrivateActions"
        ctrl.EnableViewState = False
        ctrl.Text = "Actions:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderPrivateActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderPrivateActions = ctrl
        ctrl.ID = "PlaceHolderPrivateActions"
        ctrl.FlagColumns = 4
        ctrl.ToolTip = "The actions to take when the service changes from private to public."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateDetectionScript() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPrivateDetectionScript = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPrivateDetectionScript"
        ctrl.EnableViewState = False
        ctrl.Text = "Scripts:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxPrivateDetectionScript() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxPrivateDetectionScript = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.Rows = 8
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.DataTextField = "DescriptionWithOperatingSystem"
        ctrl.DataValueField = "ScriptId"
        ctrl.ID = "ListBoxPrivateDetectionScript"
        ctrl.ToolTip = "Scripts that are executed when the service changes from private to public."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateDetectionUserTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPrivateDetectionUserTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelPrivateDetectionUserTemplate"
        ctrl.Text = "User Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListPrivateDetectionUserTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListPrivateDetectionUserTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListPrivateDetectionUserTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateDetectionAdminTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPrivateDetectionAdminTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelPrivateDetectionAdminTemplate"
        ctrl.Text = "Admin Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListPrivateDetectionAdminTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListPrivateDetectionAdminTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListPrivateDetectionAdminTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewPrivateDetection() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewPrivateDetection = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewPrivateDetection"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11038, 407, True))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnablePrivateDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelPrivateActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderPrivateActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelPrivateDetectionScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlListBoxPrivateDetectionScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelPrivateDetectionUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListPrivateDetectionUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelPrivateDetectionAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListPrivateDetectionAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableBrandDetection() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableBrandDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableBrandDetection"
        ctrl.Text = "Enable brand detection"
        ctrl.ToolTip = "Enables actions to be taken when the service's branding has been removed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBrandingActions() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBrandingActions = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelBrandingActions"
        ctrl.EnableViewState = False
        ctrl.Text = "Actions:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderBrandingActions() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderBrandingActions = ctrl
        ctrl.ID = "PlaceHolderBrandingActions"
        ctrl.FlagColumns = 4
        ctrl.ToolTip = "The actions to take when the service's branding has been removed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBrandDetectionScript() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBrandDetectionScript = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelBrandDetectionScript"
        ctrl.EnableViewState = False
        ctrl.Text = "Scripts:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxBrandDetectionScript() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxBrandDetectionScript = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.Rows = 8
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.DataTextField = "DescriptionWithOperatingSystem"
        ctrl.DataValueField = "ScriptId"
        ctrl.ID = "ListBoxBrandDetectionScript"
        ctrl.ToolTip = "Scripts that are executed when the service's branding is removed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBrandDetectionUserTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBrandDetectionUserTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelBrandDetectionUserTemplate"
        ctrl.Text = "User Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListBrandDetectionUserTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListBrandDetectionUserTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListBrandDetectionUserTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBrandDetectionAdminTemplate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelBrandDetectionAdminTemplate = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.EnableViewState = False
        ctrl.ID = "LabelBrandDetectionAdminTemplate"
        ctrl.Text = "Admin Mail Template:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListBrandDetectionAdminTemplate() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListBrandDetectionAdminTemplate = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListBrandDetectionAdminTemplate"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "UniqueKeyValue"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewBrandDetection() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewBrandDetection = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewBrandDetection"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11445, 407, True))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnableBrandDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelBrandingActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlPlaceHolderBrandingActions())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName Top"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelBrandDetectionScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlListBoxBrandDetectionScript())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelBrandDetectionUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListBrandDetectionUserTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelBrandDetectionAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlDropDownListBrandDetectionAdminTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableRuleDetection() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableRuleDetection = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableRuleDetection"
        ctrl.Text = "Enable rule detection"
        ctrl.ToolTip = "Enables actions to be taken when the game service's rules have changed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridRules() As interface_base_usercontrols_grid_grid_ascx
        Dim ctrl As New interface_base_usercontrols_grid_grid_ascx()
        Me.GridRules = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "GridRules"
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewRuleDetection() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewRuleDetection = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewRuleDetection"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11852, 407, True))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnableRuleDetection())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12259, 403, True))
        parser.AddParsedSubObject(Me.__BuildControlGridRules())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableLiveStats() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableLiveStats = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableLiveStats"
        ctrl.Checked = True
        ctrl.Text = "Enable live stats"
        ctrl.ToolTip = "Saves the last query results to tc_game_service_live_stats. This allows the use of the Live Stats widget and custom coding on your website."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableStats() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxEnableStats = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableStats"
        ctrl.Text = "Enable activity and resource usage stats"
        ctrl.ToolTip = "Enables the collection of player activity and resource usage for this game."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStatsCollectionInterval() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStatsCollectionInterval = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelStatsCollectionInterval"
        ctrl.EnableViewState = False
        ctrl.Text = "Collection Interval:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxStatsCollectionInterval() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxStatsCollectionInterval = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxStatsCollectionInterval"
        ctrl.ToolTip = "The interval in <b>seconds</b> at which the stats are collected. The default is 15 minutes (900 seconds). This value must be equal or greater than 'Query Interval'.<br/><br/><span style=""color:#FF0000;"">*The lower the value, the more space and CPU time it will take to store this information.</span>"
        Me.__BuildControl__control11(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDetailedStatsMaxDays() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelDetailedStatsMaxDays = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDetailedStatsMaxDays"
        ctrl.EnableViewState = False
        ctrl.Text = "Max Detailed Days:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxDetailedStatsMaxDays() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxDetailedStatsMaxDays = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxDetailedStatsMaxDays"
        ctrl.ToolTip = "The maximum number of days that the detailed data is kept in the database. The default is 7 days. Records older than the specified number of days will be converted to historical information. Set to 0 to never convert to historical stats."
        Me.__BuildControl__control12(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelHistoricalStatsMaxDays() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelHistoricalStatsMaxDays = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelHistoricalStatsMaxDays"
        ctrl.EnableViewState = False
        ctrl.Text = "Max Historical Days:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
        __ctrl.AllowRounding = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxHistoricalStatsMaxDays() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxHistoricalStatsMaxDays = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxHistoricalStatsMaxDays"
        ctrl.ToolTip = "The maximum number of days that the historical data is kept in the database. The default is 30 days. Historical data uses less disk space, only 1 database record per service per hour. Set to 0 to never delete historical stats."
        Me.__BuildControl__control13(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewStats() As Telerik.Web.UI.RadPageView
        Dim ctrl As New Telerik.Web.UI.RadPageView()
        Me.PageViewStats = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewStats"
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12662, 407, True))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnableLiveStats())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">                        " & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxEnableStats())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelStatsCollectionInterval())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxStatsCollectionInterval())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelDetailedStatsMaxDays())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxDetailedStatsMaxDays())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelHistoricalStatsMaxDays())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        parser.AddParsedSubObject(Me.__BuildControlNumericTextBoxHistoricalStatsMaxDays())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageMonitoringConfig() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageMonitoringConfig = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageMonitoringConfig"
        ctrl.SelectedIndex = 0
        ctrl.ScrollBars = Telerik.Web.UI.MultiPageScrollBars.None
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("DontChangeOverFlow", "true")
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewQueryInterval())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewQueryFailureDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewSlotDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewPrivateDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewBrandDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewRuleDetection())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlPageViewStats())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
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
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlRadTabStripMonitoringConfig())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlTabToolBar1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlRadMultiPageMonitoringConfig())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
        Dim ctrl As New Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = ctrl
        ctrl.ID = "RadScriptBlock1"
        ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Return ctrl
    End Function

    Private Sub __RenderRadScriptBlock1(ByVal writer As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        writer.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "function MailTemplateTemplateDialog(field, variables) {" & vbCrLf & "    window.CurrentMailTemplate=field;" & vbCrLf & "    TCAdmin.Utility.openWindow('")
        writer.Write(Me.ResolveClientUrl(String.Format("../MailTemplateDialog.aspx?gameid={0}&template=", System.Web.HttpUtility.UrlEncode(Me.Request.QueryString("gameid")))))
        writer.Write("' + field + ""&variables="" + variables, 'MailTemplateDialog', 'Email Template');" & vbCrLf & "}" & vbCrLf & "</script>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamequerymonitoring_ascx)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        parser.AddParsedSubObject(Me.__BuildControlPanelContainer())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        parser.AddParsedSubObject(Me.__BuildControlRadScriptBlock1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
