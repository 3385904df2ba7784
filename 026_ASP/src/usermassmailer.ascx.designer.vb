Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_usermassmailer_ascx
    Inherits Global.Web.Base.UserMassMailer

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserMassMailer.ascx"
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

    Protected ReadOnly Property ApplicationInstance As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserStatus() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserStatus = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelUserStatus"
        label.EnableViewState = False
        label.Text = "User Status:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxUserStatus() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim listBox As New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxUserStatus = listBox
        listBox.ApplyStyleSheetSkin(Me.Page)
        CType(listBox, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        listBox.ID = "ListBoxUserStatus"
        listBox.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        listBox.Rows = 2
        Return listBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserRole() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelUserRole = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelUserRole"
        label.EnableViewState = False
        label.Text = "User Role:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxUserRole() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim listBox As New Global.TCAdmin.SDK.Web.UI.ListBox()
        Me.ListBoxUserRole = listBox
        listBox.ApplyStyleSheetSkin(Me.Page)
        CType(listBox, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        listBox.ID = "ListBoxUserRole"
        listBox.SelectionMode = System.Web.UI.WebControls.ListSelectionMode.Multiple
        listBox.Rows = 8
        listBox.DataValueField = "RoleId"
        listBox.DataTextField = "Name"
        Return listBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_usermassmailer_ascx)
        Dim labelStatus As Global.TCAdmin.SDK.Web.UI.Label
        Dim listBoxStatus As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim labelRole As Global.TCAdmin.SDK.Web.UI.Label
        Dim listBoxRole As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"" valign=""top"">"))
        labelStatus = __BuildControlLabelUserStatus()
        parser.AddParsedSubObject(labelStatus)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        listBoxStatus = __BuildControlListBoxUserStatus()
        parser.AddParsedSubObject(listBoxStatus)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>" & vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"" valign=""top"">"))
        labelRole = __BuildControlLabelUserRole()
        parser.AddParsedSubObject(labelRole)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        listBoxRole = __BuildControlListBoxUserRole()
        parser.AddParsedSubObject(listBoxRole)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
