Option Explicit On

Imports System.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_processverifygameaccounts_ascx
    Inherits Global.Web.GameHosting.ProcessVerifyGameAccounts

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ProcessVerifyGameAccounts.ascx"
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServers = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServers"
        ctrl.Text = "Server:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_servers_ascx()
        Servers1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.AutoDataBind = False
        ctrl.ID = "Servers1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxUpdateRunAs() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxUpdateRunAs = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxUpdateRunAs"
        ctrl.SkinID = "CheckBox"
        ctrl.Text = "Update Run As user"
        ctrl.ToolTip = "Update the user that runs the service according to the game's settings."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxUpdateWindowsFirewall() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxUpdateWindowsFirewall = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxUpdateWindowsFirewall"
        ctrl.SkinID = "CheckBox"
        ctrl.Text = "Update Windows Firewall rules"
        ctrl.ToolTip = "Adds the game server's executable to Windows Firewall exceptions."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelInformation() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelInformation = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelInformation"
        ctrl.CssClass = "LabelOff"
        ctrl.Text = "Each service will be stopped while the account is verified or repaired"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_processverifygameaccounts_ascx)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"">"))
        parser.AddParsedSubObject(Me.__BuildControlLabelServers())
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlServers1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName""></td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxUpdateRunAs())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName""></td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlCheckBoxUpdateWindowsFirewall())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td colspan=""2"" align=""center"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(Me.__BuildControlLabelInformation())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </td>" & vbCrLf & "</tr>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
