Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/TeamSpeakServerBrowser.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents declaration.
    '''</summary>
    '''<remarks>
    '''Contains a value that indicates whether a control derived from TemplateControl supports automatic events in Web Forms.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance declaration.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    '''<summary>
    '''__BuildControl__control3 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "TSBrowser"
        Me.__BuildControl__control4(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control4 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control5()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control6()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control5 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control6 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control7 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonStart"
        Me.__BuildControl__control8(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control8 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control9()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control10()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control9 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control10 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control11 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonRestart"
        Me.__BuildControl__control12(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control12 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control13()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control14()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control13 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control14 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control15 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonStop"
        Me.__BuildControl__control16(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control16 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control17()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control18()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control17 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control18 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control19 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonPlayerBan"
        Me.__BuildControl__control20(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control20 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control21()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control22()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control21 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control22 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control23 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonPlayerKick"
        Me.__BuildControl__control24(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control24 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control25()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control26()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control25 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control26 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control27 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonPlayerMessage"
        Me.__BuildControl__control28(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control28 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control28(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control29()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control30()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control29 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control30 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control31 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonServiceMessage"
        Me.__BuildControl__control32(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control32 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control33()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control34()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control33 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control34 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control35 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonServerMessage"
        Me.__BuildControl__control36(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control36 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control36(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control37()
        __ctrl.Add(c1)
        c1 = Me.__BuildControl__control38()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control37 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelLeft"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control38 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control39 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxSetting
        Dim ctrl As Telerik.Web.UI.AjaxSetting

        ctrl = New Telerik.Web.UI.AjaxSetting
        ctrl.AjaxControlID = "LinkButtonApplyOwner"
        Me.__BuildControl__control40(ctrl.UpdatedControls)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control40 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control40(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim c1 As Telerik.Web.UI.AjaxUpdatedControl

        c1 = Me.__BuildControl__control41()
        __ctrl.Add(c1)
    End Sub

    '''<summary>
    '''__BuildControl__control41 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control41() As Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

        ctrl = New Telerik.Web.UI.AjaxUpdatedControl
        ctrl.ControlID = "PanelRight"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control2 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
        Dim c1 As Telerik.Web.UI.AjaxSetting

        c1 = Me.__BuildControl__control3()
        __ctrl.Add(c1)
        Dim c2 As Telerik.Web.UI.AjaxSetting

        c2 = Me.__BuildControl__control7()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control11()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control15()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control19()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control23()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control27()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control31()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control35()
        __ctrl.Add(c2)
        c2 = Me.__BuildControl__control39()
        __ctrl.Add(c2)
    End Sub

    '''<summary>
    '''__BuildControlRadAjaxManagerProxy1 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManagerProxy1() As Telerik.Web.UI.RadAjaxManagerProxy
        Dim ctrl As Telerik.Web.UI.RadAjaxManagerProxy

        ctrl = New Telerik.Web.UI.RadAjaxManagerProxy
        Me.RadAjaxManagerProxy1 = ctrl
        ctrl.ID = "RadAjaxManagerProxy1"

        Me.__BuildControl__control2(ctrl.AjaxSettings)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlTabToolBar1 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim ctrl As interface_base_usercontrols_tabtoolbar_ascx

        ctrl = New interface_base_usercontrols_tabtoolbar_ascx
        Me.TabToolBar1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TabToolBar1"
        ctrl.UseCellCss = False
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlTSBrowser builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTSBrowser() As Telerik.Web.UI.RadTreeView
        Dim ctrl As Telerik.Web.UI.RadTreeView

        ctrl = New Telerik.Web.UI.RadTreeView
        Me.TSBrowser = ctrl
        ctrl.SkinID = "RadTreeView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TSBrowser"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AutoPostBack", "True")
        ctrl.EnableDragAndDrop = True
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlPanelLeft builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelLeft() As TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As TCAdmin.SDK.Web.UI.Panel

        ctrl = New TCAdmin.SDK.Web.UI.Panel
        Me.PanelLeft = ctrl
        ctrl.SkinID = "Panel"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelLeft"
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Dim child As Telerik.Web.UI.RadTreeView

        child = Me.__BuildControlTSBrowser
        __parser.AddParsedSubObject(child)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRadPaneLeft builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadPaneLeft() As Telerik.Web.UI.RadPane
        Dim ctrl As Telerik.Web.UI.RadPane

        ctrl = New Telerik.Web.UI.RadPane
        Me.RadPaneLeft = ctrl
        ctrl.SkinID = "RadPane"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadPaneLeft"
        ctrl.Width = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))

        Dim child As TCAdmin.SDK.Web.UI.Panel

        child = Me.__BuildControlPanelLeft

        __parser.AddParsedSubObject(child)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlRadSplitBar1 builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadSplitBar1() As Telerik.Web.UI.RadSplitBar
        Dim ctrl As Telerik.Web.UI.RadSplitBar

        ctrl = New Telerik.Web.UI.RadSplitBar
        Me.RadSplitBar1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadSplitBar1"
        ctrl.CollapseMode = Global.Telerik.Web.UI.SplitBarCollapseMode.Backward
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalUptime builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalUptime() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalUptime = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalUptime"
        ctrl.EnableViewState = False
        ctrl.Text = "Uptime:"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalUptimeDisplay builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalUptimeDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalUptimeDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalUptimeDisplay"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalVersion builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalVersion() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalVersion = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalVersion"
        ctrl.EnableViewState = False
        ctrl.Text = "Version:"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalVersionDisplay builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalVersionDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalVersionDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalVersionDisplay"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalTotalServices builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalTotalServices() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalTotalServices = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalTotalServices"
        ctrl.EnableViewState = False
        ctrl.Text = "Running Services:"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalTotalServicesDisplay builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalTotalServicesDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalTotalServicesDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalTotalServicesDisplay"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalTotalChannels builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalTotalChannels() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalTotalChannels = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalTotalChannels"
        ctrl.EnableViewState = False
        ctrl.Text = "Total Channels:"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalTotalChannelsDisplay builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalTotalChannelsDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalTotalChannelsDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalTotalChannelsDisplay"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalTotalUsersOnline builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalTotalUsersOnline() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalTotalUsersOnline = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalTotalUsersOnline"
        ctrl.EnableViewState = False
        ctrl.Text = "Total Users Online:"
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalTotalUsersOnlineDisplay builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalTotalUsersOnlineDisplay() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalTotalUsersOnlineDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalTotalUsersOnlineDisplay"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelGlobalPacketsSent builder method.
    '''</summary>
    '''<remarks></remarks>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGlobalPacketsSent() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As TCAdmin.SDK.Web.UI.Label

        ctrl = New TCAdmin.SDK.Web.UI.Label
        Me.LabelGlobalPacketsSent = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGlobalPacketsSent"
        ctrl.EnableViewState = False
        ctrl.Text = "Packets Sent:"
        Return ctrl
    End Function

End Class
End Namespace
