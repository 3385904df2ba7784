Option Strict On
Option Explicit On

' Written from the markup (~/Interface/GameHosting/UserControls/GameConfigFileFormBuilder.ascx), in
' the style of its neighbours: the first commit holds the markup but not its compiled class.
Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_gameconfigfileformbuilder_ascx
    Inherits Global.Web.GameHosting.GameConfigFileFormBuilder1

    Private Shared __initialized As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameConfigFileFormBuilder.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlUpdatedControls(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        __ctrl.Add(New Global.Telerik.Web.UI.AjaxUpdatedControl() With {.ControlID = "RadTabStripConfigEditor"})
        __ctrl.Add(New Global.Telerik.Web.UI.AjaxUpdatedControl() With {.ControlID = "RadMultiPageConfigurationEditor"})
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Dim __setting As New Global.Telerik.Web.UI.AjaxSetting()
        __setting.AjaxControlID = "RadTabStripConfigEditor"
        Me.__BuildControlUpdatedControls(__setting.UpdatedControls)
        __ctrl.AjaxSettings.Add(__setting)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabConfigEditorDesign() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabConfigEditorDesign = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Configuration Editor"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabConfigEditorDesign")
        __ctrl.PageViewID = "PageViewConfigEditorDesign"
        __ctrl.PostBack = False
        __ctrl.Selected = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabConfigEditorPreview() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabConfigEditorPreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabConfigEditorPreview")
        __ctrl.Text = "Preview"
        __ctrl.PageViewID = "PageViewConfigEditorPreview"
        __ctrl.PostBack = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripConfigEditor() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripConfigEditor = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripConfigEditor"
        __ctrl.MultiPageID = "RadMultiPageConfigurationEditor"
        __ctrl.Tabs.Add(Me.__BuildControlTabConfigEditorDesign())
        __ctrl.Tabs.Add(Me.__BuildControlTabConfigEditorPreview())
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "TabToolBar1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFormBuilder1() As interface_base_usercontrols_dynamicforms_formbuilder_ascx
        Dim __ctrl As New interface_base_usercontrols_dynamicforms_formbuilder_ascx()
        Me.FormBuilder1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "FormBuilder1"
        __ctrl.DynamicFormSource = "TCAdmin.GameHosting.SDK.Objects.GameConfigFile"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewConfigEditorDesign() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewConfigEditorDesign = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewConfigEditorDesign"
        __ctrl.Selected = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __parser.AddParsedSubObject(Me.__BuildControlFormBuilder1())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlFormViewer1() As interface_base_usercontrols_dynamicforms_formviewer_ascx
        Dim __ctrl As New interface_base_usercontrols_dynamicforms_formviewer_ascx()
        Me.FormViewer1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "FormViewer1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelViewerWrapper() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelViewerWrapper = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelViewerWrapper"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __parser.AddParsedSubObject(Me.__BuildControlFormViewer1())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewConfigEditorPreview() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewConfigEditorPreview = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewConfigEditorPreview"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        __parser.AddParsedSubObject(Me.__BuildControlPanelViewerWrapper())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageConfigurationEditor() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageConfigurationEditor = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageConfigurationEditor"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlPageViewConfigEditorDesign())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlPageViewConfigEditorPreview())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlRadTabStripConfigEditor())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __parser.AddParsedSubObject(Me.__BuildControlTabToolBar1())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        __parser.AddParsedSubObject(Me.__BuildControlRadMultiPageConfigurationEditor())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gameconfigfileformbuilder_ascx)
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        __parser.AddParsedSubObject(Me.__BuildControlPanelContainer())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
