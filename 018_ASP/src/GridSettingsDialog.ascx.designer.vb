Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usercontrols_grid_gridsettingsdialog_ascx
    Inherits Global.Web.Base.GridSettingsDialog1

    Private Shared __initialized As Boolean

    <DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Grid/GridSettingsDialog.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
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
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()> _
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock
        Dim scriptBlock As New Global.Telerik.Web.UI.RadScriptBlock()
        Me.RadScriptBlock1 = scriptBlock
        scriptBlock.ID = "RadScriptBlock1"
        Dim parser As System.Web.UI.IParserAccessor = scriptBlock
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    GetRadWindow().get_contentFrame().scrolling = ""no"";" & vbCrLf & "</script>" & vbCrLf))
        Return scriptBlock
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        Me.TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.UseCellCss = False
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMessage = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelMessage"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlRadTreeViewDatasourceColumns() As Global.Telerik.Web.UI.RadTreeView
        Dim treeView As New Global.Telerik.Web.UI.RadTreeView()
        Me.RadTreeViewDatasourceColumns = treeView
        treeView.SkinID = "RadTreeView"
        treeView.ApplyStyleSheetSkin(Me.Page)
        treeView.ID = "RadTreeViewDatasourceColumns"
        treeView.CheckBoxes = True
        Return treeView
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx = __BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelMessage()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div>" & vbCrLf & "    "))
        Dim treeView As Global.Telerik.Web.UI.RadTreeView = __BuildControlRadTreeViewDatasourceColumns()
        parser.AddParsedSubObject(treeView)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <TCAdminWeb:HiddenField ID=""HiddenFieldReturnValue"" />" & vbCrLf & "</div>" & vbCrLf))
        Return panel
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_grid_gridsettingsdialog_ascx)
        Dim scriptBlock As Global.Telerik.Web.UI.RadScriptBlock = __BuildControlRadScriptBlock1()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(scriptBlock)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        parser.AddParsedSubObject(panel)
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
