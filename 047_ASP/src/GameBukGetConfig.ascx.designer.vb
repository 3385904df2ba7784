Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_gamebukgetconfig_ascx
    Inherits Global.Web.GameHosting.GameBukGetConfig

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameBukGetConfig.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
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
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxEnable() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkControl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnable = checkControl
        checkControl.SkinID = "CheckBox"
        checkControl.ApplyStyleSheetSkin(Me.Page)
        checkControl.ID = "CheckBoxEnable"
        checkControl.Text = "Enable BukGet"
        checkControl.ToolTip = "Enable support for BukGet."
        Return checkControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelPluginsPath() As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelControl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPluginsPath = labelControl
        labelControl.SkinID = "Label"
        labelControl.ApplyStyleSheetSkin(Me.Page)
        labelControl.ID = "LabelPluginsPath"
        labelControl.EnableViewState = False
        labelControl.Text = "Plugins Path:"
        Return labelControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxPluginsPath() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textControl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxPluginsPath = textControl
        textControl.SkinID = "TextBox"
        textControl.ApplyStyleSheetSkin(Me.Page)
        textControl.ID = "TextBoxPluginsPath"
        textControl.MaxLength = 255
        textControl.ToolTip = "The relative path to the plugins folder."
        Return textControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelServerType() As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelControl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServerType = labelControl
        labelControl.SkinID = "Label"
        labelControl.ApplyStyleSheetSkin(Me.Page)
        labelControl.ID = "LabelServerType"
        labelControl.EnableViewState = False
        labelControl.Text = "Server Type:"
        Return labelControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxServerType() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textControl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxServerType = textControl
        textControl.SkinID = "TextBox"
        textControl.ApplyStyleSheetSkin(Me.Page)
        textControl.ID = "TextBoxServerType"
        textControl.MaxLength = 255
        textControl.ToolTip = "The type of plugins to show."
        Return textControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelGeneralContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panelControl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelGeneralContainer = panelControl
        panelControl.ApplyStyleSheetSkin(Me.Page)
        panelControl.ID = "PanelGeneralContainer"
        Dim enableCheck As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim pluginsPathLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim pluginsPathText As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim serverTypeLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim serverTypeText As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(panelControl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 367, True))
        enableCheck = Me.__BuildControlCheckBoxEnable()
        parser.AddParsedSubObject(enableCheck)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        pluginsPathLabel = Me.__BuildControlLabelPluginsPath()
        parser.AddParsedSubObject(pluginsPathLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        pluginsPathText = Me.__BuildControlTextBoxPluginsPath()
        parser.AddParsedSubObject(pluginsPathText)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        serverTypeLabel = Me.__BuildControlLabelServerType()
        parser.AddParsedSubObject(serverTypeLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        serverTypeText = Me.__BuildControlTextBoxServerType()
        parser.AddParsedSubObject(serverTypeText)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return panelControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panelControl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panelControl
        panelControl.SkinID = "Panel"
        panelControl.ApplyStyleSheetSkin(Me.Page)
        panelControl.ID = "PanelContainer"
        panelControl.IsHeaderContainer = True
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim generalPanel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(panelControl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "        "))
        toolBar = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf & "    "))
        generalPanel = Me.__BuildControlPanelGeneralContainer()
        parser.AddParsedSubObject(generalPanel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return panelControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamebukgetconfig_ascx)
        Dim panelControl As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelContainer()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(panelControl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
