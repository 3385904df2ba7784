Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_processbatchsteamupdate_ascx
    Inherits Global.Web.GameHosting.ProcessBatchSteamUpdate

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessBatchSteamUpdate.ascx"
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
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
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
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGame() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelGame = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGame"
        ctrl.Text = "Game:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListGame() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListGame = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGame"
        ctrl.AutoPostBack = True
        ctrl.DataTextField = "NameWithOperatingSystem"
        ctrl.DataValueField = "GameId"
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
        ctrl.AutoDataBind = False
        ctrl.ToolTip = "Select the server where the file will be generated."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSteamUser() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSteamUser = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSteamUser"
        ctrl.EnableViewState = False
        ctrl.Text = "Steam User:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSteamUser() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxSteamUser = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSteamUser"
        ctrl.ToolTip = "The account used to log in to Steam."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSteamPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSteamPassword = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSteamPassword"
        ctrl.EnableViewState = False
        ctrl.Text = "Steam Password:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSteamPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxSteamPassword = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSteamPassword"
        ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.ToolTip = "The password used to log in to Steam."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSteamGuardCode() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSteamGuardCode = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSteamGuardCode"
        ctrl.EnableViewState = False
        ctrl.Text = "Steam Guard Code:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSteamGuardCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxSteamGuardCode = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSteamGuardCode"
        ctrl.ToolTip = "The steam guard code (if required)."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonRequestSteamGuardCode() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonRequestSteamGuardCode = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonRequestSteamGuardCode"
        ctrl.Text = "[ Request Code ]"
        ctrl.Visible = False
        ctrl.ToolTip = "If you have Steam Guard enabled, click this link and check your e-mail for your access code. (you only need to do this once per server)"
        ctrl.ConfirmMessage = "If steamcmd is not updated this may take a while."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSteamLogin() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSteamLogin = ctrl
        ctrl.ID = "PlaceHolderSteamLogin"
        ctrl.Visible = False
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelSteamUserControl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSteamUser()
        parser.AddParsedSubObject(labelSteamUserControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim textBoxSteamUserControl As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxSteamUser()
        parser.AddParsedSubObject(textBoxSteamUserControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelSteamPasswordControl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSteamPassword()
        parser.AddParsedSubObject(labelSteamPasswordControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim textBoxSteamPasswordControl As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxSteamPassword()
        parser.AddParsedSubObject(textBoxSteamPasswordControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        Dim labelSteamGuardCodeControl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSteamGuardCode()
        parser.AddParsedSubObject(labelSteamGuardCodeControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim textBoxSteamGuardCodeControl As Global.TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxSteamGuardCode()
        parser.AddParsedSubObject(textBoxSteamGuardCodeControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))
        Dim linkButtonRequestControl As Global.TCAdmin.SDK.Web.UI.LinkButton = __BuildControlLinkButtonRequestSteamGuardCode()
        parser.AddParsedSubObject(linkButtonRequestControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServers = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServers"
        ctrl.Text = "Update Servers:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Dim labelServersControl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelServers()
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(labelServersControl)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxServers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBoxServers = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.ID = "ListBoxServers"
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "ServerId"
        ctrl.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.Rows = 8
        ctrl.ToolTip = "Select the servers where the update will be applied."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Dim listBoxServersControl As Global.TCAdmin.SDK.Web.UI.ListBox = __BuildControlListBoxServers()
        parser.AddParsedSubObject(listBoxServersControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control4()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control5()
        cells.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New System.Web.UI.HtmlControls.HtmlTableRow()
        row.Visible = False
        __BuildControl__control3(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal ctrl As interface_gamehosting_usercontrols_processbatchsteamupdate_ascx)
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        Dim labelGameControl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelGame()
        parser.AddParsedSubObject(labelGameControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim dropDownListGameControl As Global.TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListGame()
        parser.AddParsedSubObject(dropDownListGameControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        Dim labelServerControl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelServer()
        parser.AddParsedSubObject(labelServerControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        Dim serversControl As interface_base_usercontrols_objectselection_servers_ascx = __BuildControlServers1()
        parser.AddParsedSubObject(serversControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        Dim placeHolderControl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = __BuildControlPlaceHolderSteamLogin()
        parser.AddParsedSubObject(placeHolderControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        Dim serversRow As System.Web.UI.HtmlControls.HtmlTableRow = __BuildControl__control2()
        parser.AddParsedSubObject(serversRow)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
