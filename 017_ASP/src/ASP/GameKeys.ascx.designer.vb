Option Strict On
Option Explicit On
Option Infer Off

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gamekeys_ascx
    Inherits Global.Web.GameHosting.GameKeys1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameKeys.ascx"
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
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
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
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridGameKeys() As interface_base_usercontrols_grid_grid_ascx
        Dim ctrl As New interface_base_usercontrols_grid_grid_ascx()
        GridGameKeys = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "GridGameKeys"
        ctrl.CanAddNew = True
        ctrl.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
        ctrl.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.GameKey"
        ctrl.OnRowClickUrl = "~/Interface/GameHosting/EditGameKey.aspx?gameid={0}&gamekey={1}"
        ctrl.AddNewUrl = "~/Interface/GameHosting/CreateGameKey.aspx?gameid=$[gameid]"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelKeys() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelKeys = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelKeys"
        ctrl.Text = "Keys:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxKeys() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxKeys = ctrl
        ctrl.SkinID = "TextArea"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxKeys"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.ToolTip = "Enter the keys to import. One per line."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServer = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServer"
        ctrl.Text = "Server:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_servers_ascx()
        Servers1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Servers1"
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AddEmptyItem", "true")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("UseDefaultDataSource", "true")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("BlankText", "All servers")
        ctrl.AutoDataBind = True
        ctrl.AutoPostBack = False
        ctrl.ToolTip = "Select the server where the keys will be used. Leave blank to use the keys on any server. If the specified server is deleted, the keys are also deleted."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxHide() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxHide = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Checked = True
        ctrl.ID = "CheckBoxHide"
        ctrl.Text = "Hide"
        ctrl.ToolTip = "Specify if the keys are hidden when used in the command line."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxReusable() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxReusable = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Checked = True
        ctrl.ID = "CheckBoxReusable"
        ctrl.Text = "Reusable"
        ctrl.ToolTip = "Specify if the keys can be reused. If unchecked, the key will be deleted when the game service is deleted."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonImport() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonImport = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonImport"
        ctrl.Text = "[ Import ]"
        ctrl.DisableOnSubmit = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkCancel() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
        HyperLinkCancel = ctrl
        ctrl.SkinID = "HyperLinkCommand"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "HyperLinkCancel"
        ctrl.NavigateUrl = "javascript: void ShowImportDialog();"
        ctrl.Text = "[ Cancel ]"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelImport() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelImport = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelImport"
        ctrl.CssClass = "HiddenToolBarPopupPanel ToolBarPopupPanel"
        Dim keysLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim keysTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim serverLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim serverSelection As interface_base_usercontrols_objectselection_servers_ascx
        Dim hideCheckBox, reusableCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim importButton As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim cancelLink As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8993, 330, True))
        keysLabel = __BuildControlLabelKeys()
        parser.AddParsedSubObject(keysLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        keysTextBox = __BuildControlTextBoxKeys()
        parser.AddParsedSubObject(keysTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                        "))
        serverLabel = __BuildControlLabelServer()
        parser.AddParsedSubObject(serverLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                    "))
        serverSelection = __BuildControlServers1()
        parser.AddParsedSubObject(serverSelection)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        hideCheckBox = __BuildControlCheckBoxHide()
        parser.AddParsedSubObject(hideCheckBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""FieldName"">" & vbCrLf & "                    </td>" & vbCrLf & "                    <td class=""FieldValue"">" & vbCrLf & "                        "))
        reusableCheckBox = __BuildControlCheckBoxReusable()
        parser.AddParsedSubObject(reusableCheckBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9323, 294, True))
        importButton = __BuildControlLinkButtonImport()
        parser.AddParsedSubObject(importButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        cancelLink = __BuildControlHyperLinkCancel()
        parser.AddParsedSubObject(cancelLink)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td class=""Centered TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamekeys_ascx)
        Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridGameKeys()
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(grid)
        panel = __BuildControlPanelImport()
        parser.AddParsedSubObject(panel)
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        __w.Write(vbCrLf & "<div style=""width:100%;height:100%;position:relative;"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf)
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "</div>" & vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ShowImportDialog() {" & vbCrLf & "        TCAdmin.LayoutManager.fade('")
        __w.Write(PanelImport.ClientID)
        __w.Write("');" & vbCrLf & "    }" & vbCrLf & "</script>")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
