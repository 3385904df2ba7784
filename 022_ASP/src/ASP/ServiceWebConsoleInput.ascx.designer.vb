Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope>
Public Class interface_gamehosting_usercontrols_servicewebconsoleinput_ascx
    Inherits Global.Web.GameHosting.ServiceWebConsoleInput1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceWebConsoleInput.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabelRConPassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRConPassword = label
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelRConPassword"
        label.Text = "RCon Password:"
        label.Visible = False
        label.ForeColor = System.Drawing.Color.White
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlLabelRConCommand() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRConCommand = label
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelRConCommand"
        label.Text = "Command:"
        label.ForeColor = System.Drawing.Color.White
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTextBoxCommand() As Global.Telerik.Web.UI.RadTextBox
        Dim textBox As New Global.Telerik.Web.UI.RadTextBox()
        TextBoxCommand = textBox
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxCommand"
        textBox.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        textBox.AutoPostBack = True
        textBox.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        panel.BackColor = System.Drawing.Color.Black
        Dim parser As System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <table width=""100%"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""NoWrap"">"))
        Dim passwordLabel As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelRConPassword()
        parser.AddParsedSubObject(passwordLabel)
        Dim commandLabel As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelRConCommand()
        parser.AddParsedSubObject(commandLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td style=""width:100%"">"))
        Dim commandTextBox As Global.Telerik.Web.UI.RadTextBox = __BuildControlTextBoxCommand()
        parser.AddParsedSubObject(commandTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf))
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicewebconsoleinput_ascx)
        Dim container As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(container)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
