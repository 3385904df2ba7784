Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_servicemassmailer_ascx
    Inherits Global.Web.GameHosting.ServiceMassMailer

    Private Shared __initialized As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceMassMailer.ascx"
        If Not __initialized Then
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
    Private Function __BuildControlLabelServers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelControl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServers = labelControl
        labelControl.SkinID = "Label"
        labelControl.ApplyStyleSheetSkin(Me.Page)
        labelControl.ID = "LabelServers"
        labelControl.EnableViewState = False
        labelControl.Text = "Servers:"
        Return labelControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        cell.VAlign = "top"
        Dim labelControl As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelServers()
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(cell, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(labelControl)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlListBoxServers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim listControl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBoxServers = listControl
        listControl.ApplyStyleSheetSkin(Me.Page)
        CType(listControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        listControl.ID = "ListBoxServers"
        listControl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        listControl.Rows = 8
        Return listControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim listControl As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(cell, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        listControl = Me.__BuildControlListBoxServers()
        parser.AddParsedSubObject(listControl)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control3()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control4()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTRServers() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRServers = row
        row.ID = "TRServers"
        Me.__BuildControl__control2(row.Cells)
        Return row
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGames() As Global.TCAdmin.SDK.Web.UI.Label
        Dim labelControl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelGames = labelControl
        labelControl.SkinID = "Label"
        labelControl.ApplyStyleSheetSkin(Me.Page)
        labelControl.ID = "LabelGames"
        labelControl.EnableViewState = False
        labelControl.Text = "Games:"
        Return labelControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlListBoxGames() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim listControl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBoxGames = listControl
        listControl.ApplyStyleSheetSkin(Me.Page)
        CType(listControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        listControl.ID = "ListBoxGames"
        listControl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        listControl.Rows = 8
        Return listControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_servicemassmailer_ascx)
        Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControlTRServers()
        Dim labelControl As Global.TCAdmin.SDK.Web.UI.Label
        Dim listControl As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(row)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<tr>" & vbCrLf & "    <td class=""FieldName"" valign=""top"">"))
        labelControl = Me.__BuildControlLabelGames()
        parser.AddParsedSubObject(labelControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "    <td class=""FieldValue"">" & vbCrLf & "        "))
        listControl = Me.__BuildControlListBoxGames()
        parser.AddParsedSubObject(listControl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "</tr>"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
