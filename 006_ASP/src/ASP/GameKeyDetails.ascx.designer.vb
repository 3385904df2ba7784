Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_gamekeydetails_ascx
    Inherits Global.Web.GameHosting.GameKeyDetails

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameKeyDetails.ascx"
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

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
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
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTabKeyInfo() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As New Global.Telerik.Web.UI.RadTab()
        Me.TabKeyInfo = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "General Information"
        __ctrl.PageViewID = "PageViewKeyInformation"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabKeyInfo")
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTab = Me.__BuildControlTabKeyInfo()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadTabStripKeyDetails() As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl As New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStripKeyDetails = __ctrl
        __ctrl.SkinID = "RadTabStrip"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadTabStripKeyDetails"
        __ctrl.MultiPageID = "RadMultiPageKeyDetails"
        __ctrl.SelectedIndex = 0
        __ctrl.ValidationGroup = "Key"
        Me.__BuildControl__control2(__ctrl.Tabs)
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
    Private Function __BuildControlLabelKey() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelKey = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelKey"
        __ctrl.Text = "Key:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxKey() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxKey = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxKey"
        __ctrl.MaxLength = 255
        __ctrl.DefaultFocus = True
        __ctrl.ToolTip = "Specify the key used for this game."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRequiredFieldValidatorKey() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidatorKey"
        __ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        __ctrl.ControlToValidate = "TextBoxKey"
        __ctrl.ValidationGroup = "Key"
        __ctrl.ErrorMessage = "The key is required."
        __ctrl.SetFocusOnError = True
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServer = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelServer"
        __ctrl.Text = "Server:"
        __ctrl.EnableViewState = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
        Dim __ctrl As New interface_base_usercontrols_objectselection_servers_ascx()
        Me.Servers1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "Servers1"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AddEmptyItem", "true")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("UseDefaultDataSource", "true")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("BlankText", "All servers")
        __ctrl.AutoDataBind = True
        __ctrl.AutoPostBack = False
        __ctrl.ToolTip = "Select the server where this key will be used. Leave blank to use the key on any server. If the specified server is deleted, the keys are also deleted."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxHide() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxHide = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Checked = True
        __ctrl.ID = "CheckBoxHide"
        __ctrl.Text = "Hide"
        __ctrl.ToolTip = "Specify if this key is hidden when used in the command line."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxReusable() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxReusable = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Checked = True
        __ctrl.ID = "CheckBoxReusable"
        __ctrl.Text = "Reusable"
        __ctrl.ToolTip = "Specify if the key can be reused. If unchecked, the key will be deleted when the game service is deleted."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlCheckBoxAssigned() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxAssigned = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Checked = True
        __ctrl.ID = "CheckBoxAssigned"
        __ctrl.Text = "Assigned"
        __ctrl.Enabled = False
        __ctrl.ToolTip = "Specifies if the key is assigned to a service."
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim __ctrl As New interface_base_usercontrols_recordinformation_ascx()
        Me.RecordInformation1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "RecordInformation1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelInfoContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelInfoContainer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelInfoContainer"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl5 As interface_base_usercontrols_objectselection_servers_ascx
        Dim __ctrl6, __ctrl7, __ctrl8 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl9 As interface_base_usercontrols_recordinformation_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 279, True))
        __ctrl1 = Me.__BuildControlLabelKey()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl2 = Me.__BuildControlTextBoxKey()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div class=""Validator"">"))
        __ctrl3 = Me.__BuildControlRequiredFieldValidatorKey()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</div>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName"">" & vbCrLf & "                    "))
        __ctrl4 = Me.__BuildControlLabelServer()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl5 = Me.__BuildControlServers1()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl6 = Me.__BuildControlCheckBoxHide()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl7 = Me.__BuildControlCheckBoxReusable()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            <tr>" & vbCrLf & "                <td class=""FieldName""></td>" & vbCrLf & "                <td class=""FieldValue"">" & vbCrLf & "                    "))
        __ctrl8 = Me.__BuildControlCheckBoxAssigned()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "            "))
        __ctrl9 = Me.__BuildControlRecordInformation1()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            <tr>" & vbCrLf & "                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPageViewKeyInformation() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        Me.PageViewKeyInformation = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewKeyInformation"
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl1 = Me.__BuildControlPanelInfoContainer()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlRadMultiPageKeyDetails() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As New Global.Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPageKeyDetails = __ctrl
        __ctrl.SkinID = "RadMultiPage"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPageKeyDetails"
        __ctrl.SelectedIndex = 0
        Dim __ctrl1 As Global.Telerik.Web.UI.RadPageView
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl1 = Me.__BuildControlPageViewKeyInformation()
        __parser.AddParsedSubObject(__ctrl1)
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
        Dim __ctrl1 As Global.Telerik.Web.UI.RadTabStrip
        Dim __ctrl2 As interface_base_usercontrols_tabtoolbar_ascx
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMultiPage
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        __ctrl1 = Me.__BuildControlRadTabStripKeyDetails()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl2 = Me.__BuildControlTabToolBar1()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        __ctrl3 = Me.__BuildControlRadMultiPageKeyDetails()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamekeydetails_ascx)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        __ctrl2 = Me.__BuildControlPanelContainer()
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
