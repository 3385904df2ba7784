Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>  _
Public Class interface_gamehosting_usercontrols_servicemove_ascx
    Inherits Global.Web.GameHosting.ServiceMove

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceMove.ascx"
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
            Return False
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlTabConfig() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabConfig = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabConfig")
        ctrl.Text = "Configuration"
        ctrl.PageViewID = "PageViewConfig"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlTabAdvanced() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabAdvanced = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabAdvanced")
        ctrl.Text = "Advanced"
        ctrl.PageViewID = "PageViewAdvanced"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tabConfigItem As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabConfig()
        __ctrl.Add(tabConfigItem)
        Dim tabAdvancedItem As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabAdvanced()
        __ctrl.Add(tabAdvancedItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadTabStripMove() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripMove = ctrl
        ctrl.SkinID = "RadTabStrip"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadTabStripMove"
        ctrl.MultiPageID = "RadMultiPageMove"
        ctrl.SelectedIndex = 0
        Me.__BuildControl__control2(ctrl.Tabs)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlTabToolBar1() As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As New Global.ASP.interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelMoveTo() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMoveTo = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMoveTo"
        ctrl.EnableViewState = False
        ctrl.Text = "Move To:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlServers1() As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As New Global.ASP.interface_base_usercontrols_objectselection_servers_ascx()
        Me.Servers1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Servers1"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AddEmptyItem", "true")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("UseDefaultDataSource", "false")
        ctrl.AutoDataBind = False
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelServerIp() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServerIp = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServerIp"
        ctrl.EnableViewState = False
        ctrl.Text = "Ip Address:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDropDownListServerIps() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListServerIps = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListServerIps"
        ctrl.DataTextField = "IpAddress"
        ctrl.DataValueField = "IpAddress"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxKeepOriginal() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxKeepOriginal = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxKeepOriginal"
        ctrl.Text = "Keep original service"
        ctrl.ToolTip = "If checked, the original service will not be deleted. You will have one service on each server with the same configuration."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPanelConfig() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelConfig = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelConfig"
        Dim labelMoveToCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim serversCtrl As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Dim labelServerIpCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim dropDownCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim checkBoxCtrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4613, 339, True))
        labelMoveToCtrl = Me.__BuildControlLabelMoveTo()
        parser.AddParsedSubObject(labelMoveToCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        serversCtrl = Me.__BuildControlServers1()
        parser.AddParsedSubObject(serversCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelServerIpCtrl = Me.__BuildControlLabelServerIp()
        parser.AddParsedSubObject(labelServerIpCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        dropDownCtrl = Me.__BuildControlDropDownListServerIps()
        parser.AddParsedSubObject(dropDownCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName""></td>" & vbCrLf & "                        <td class=""FieldValue"">"))
        checkBoxCtrl = Me.__BuildControlCheckBoxKeepOriginal()
        parser.AddParsedSubObject(checkBoxCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPageViewConfig() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewConfig = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewConfig"
        ctrl.Selected = True
        Dim panelCtrl As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        panelCtrl = Me.__BuildControlPanelConfig()
        parser.AddParsedSubObject(panelCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelScheduleMove() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelScheduleMove = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelScheduleMove"
        ctrl.EnableViewState = False
        ctrl.Text = "Move:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadioButtonMoveNow() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonMoveNow = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonMoveNow"
        ctrl.Checked = True
        ctrl.GroupName = "MoveSchedule"
        ctrl.Text = "Now"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadioButtonMoveTime() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        Me.RadioButtonMoveTime = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonMoveTime"
        ctrl.GroupName = "MoveSchedule"
        ctrl.Text = "At the specified time"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelCreateTime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCreateTime = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCreateTime"
        ctrl.EnableViewState = False
        ctrl.Text = "Move Time:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDateTimeMoveTime() As Global.ASP.interface_base_usercontrols_objectselection_datetime_ascx
        Dim ctrl As New Global.ASP.interface_base_usercontrols_objectselection_datetime_ascx()
        Me.DateTimeMoveTime = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "DateTimeMoveTime"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPanelAdvanced() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelAdvanced = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelAdvanced"
        Dim labelScheduleCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim moveNowCtrl, moveTimeCtrl As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim labelCreateTimeCtrl As Global.TCAdmin.SDK.Web.UI.Label
        Dim dateTimeCtrl As Global.ASP.interface_base_usercontrols_objectselection_datetime_ascx
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4952, 339, True))
        labelScheduleCtrl = Me.__BuildControlLabelScheduleMove()
        parser.AddParsedSubObject(labelScheduleCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        moveNowCtrl = Me.__BuildControlRadioButtonMoveNow()
        parser.AddParsedSubObject(moveNowCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        moveTimeCtrl = Me.__BuildControlRadioButtonMoveTime()
        parser.AddParsedSubObject(moveTimeCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelCreateTimeCtrl = Me.__BuildControlLabelCreateTime()
        parser.AddParsedSubObject(labelCreateTimeCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        dateTimeCtrl = Me.__BuildControlDateTimeMoveTime()
        parser.AddParsedSubObject(dateTimeCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "         "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPageViewAdvanced() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewAdvanced = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewAdvanced"
        Dim panelCtrl As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        panelCtrl = Me.__BuildControlPanelAdvanced()
        parser.AddParsedSubObject(panelCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMultiPageMove() As Global.Telerik.Web.UI.RadMultiPage
        Dim ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageMove = ctrl
        ctrl.SkinID = "RadMultiPage"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadMultiPageMove"
        ctrl.SelectedIndex = 0
        ctrl.ScrollBars = Global.Telerik.Web.UI.MultiPageScrollBars.Auto
        Dim pageViewConfigCtrl, pageViewAdvancedCtrl As Global.Telerik.Web.UI.RadPageView
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        pageViewConfigCtrl = Me.__BuildControlPageViewConfig()
        parser.AddParsedSubObject(pageViewConfigCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        pageViewAdvancedCtrl = Me.__BuildControlPageViewAdvanced()
        parser.AddParsedSubObject(pageViewAdvancedCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelContainer"
        ctrl.IsHeaderContainer = True
        Dim tabStripCtrl As Global.Telerik.Web.UI.RadTabStrip
        Dim toolBarCtrl As Global.ASP.interface_base_usercontrols_tabtoolbar_ascx
        Dim multiPageCtrl As Global.Telerik.Web.UI.RadMultiPage
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        tabStripCtrl = Me.__BuildControlRadTabStripMove()
        parser.AddParsedSubObject(tabStripCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        toolBarCtrl = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBarCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        multiPageCtrl = Me.__BuildControlRadMultiPageMove()
        parser.AddParsedSubObject(multiPageCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicemove_ascx)
        Dim panelCtrl As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panelCtrl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
