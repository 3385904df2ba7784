Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_processsteamgamedownloader_ascx
    Inherits Global.Web.GameHosting.ProcessSteamGameDownloader

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessSteamGameDownloader.ascx"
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

    '''<summary>
    '''Gets a value that indicates whether the event handling for the control is enabled.
    '''</summary>
    '''<value>true to automatically enable event handling for the control; otherwise, false.</value>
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
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_servers_ascx()
        Servers1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Servers1"
        ctrl.AutoDataBind = False
        ctrl.ToolTip = "Select the server where the game will be downloaded."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSteamUser() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxSteamUser = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSteamUser"
        ctrl.ToolTip = "The account used to log in to Steam."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSteamPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxSteamPassword = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSteamPassword"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.ToolTip = "The password used to log in to Steam."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxSteamGuardCode() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxSteamGuardCode = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSteamGuardCode"
        ctrl.ToolTip = "The steam guard code (if required)."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderSteamLogin() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderSteamLogin = ctrl
        ctrl.ID = "PlaceHolderSteamLogin"
        ctrl.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlLabelSteamUser())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlTextBoxSteamUser())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlLabelSteamPassword())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlTextBoxSteamPassword())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlLabelSteamGuardCode())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlTextBoxSteamGuardCode())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        parser.AddParsedSubObject(__BuildControlLinkButtonRequestSteamGuardCode())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelInformation() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelInformation = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelInformation"
        ctrl.CssClass = "LabelOff"
        ctrl.Text = "If the game files already exist they will be updated"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_processsteamgamedownloader_ascx)
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        parser.AddParsedSubObject(__BuildControlLabelGame())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlDropDownListGame())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        parser.AddParsedSubObject(__BuildControlLabelServer())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlServers1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlPlaceHolderSteamLogin())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td colspan=""2"" align=""center"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlLabelInformation())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
