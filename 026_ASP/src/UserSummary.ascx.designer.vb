Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_usersummary_ascx
    Inherits Global.Web.Base.UserSummary

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserSummary.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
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

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TableUserList"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TableSubAdminList"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim firstControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control5()
        __ctrl.Add(firstControl)
        Dim secondControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control6()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "LinkButtonViewUsers"
        __BuildControl__control4(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TableUserList"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.Telerik.Web.UI.AjaxUpdatedControl
        Dim ctrl As New Global.Telerik.Web.UI.AjaxUpdatedControl()
        ctrl.ControlID = "TableSubAdminList"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)
        Dim firstControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control9()
        __ctrl.Add(firstControl)
        Dim secondControl As Global.Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control10()
        __ctrl.Add(secondControl)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.Telerik.Web.UI.AjaxSetting
        Dim setting As New Global.Telerik.Web.UI.AjaxSetting()
        setting.AjaxControlID = "LinkButtonViewSubAdmins"
        __BuildControl__control8(setting.UpdatedControls)
        Return setting
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)
        Dim firstSetting As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control3()
        __ctrl.Add(firstSetting)
        Dim secondSetting As Global.Telerik.Web.UI.AjaxSetting = __BuildControl__control7()
        __ctrl.Add(secondSetting)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        RadAjaxManager1 = ctrl
        ctrl.ID = "RadAjaxManager1"
        __BuildControl__control2(ctrl.AjaxSettings)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserCount() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelUserCount = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelUserCount"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Sub Users:"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName Top TCAdmin_VerticalSpacer")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelUserCount()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelUserCountDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelUserCountDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelUserCountDisplay"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonViewUsers() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonViewUsers = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonViewUsers"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ View ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "Top")
        Dim button As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        button = __BuildControlLinkButtonViewUsers()
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control17()
        __ctrl.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control16(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control15()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTableUserList() As HtmlTable
        Dim table As New HtmlTable()
        TableUserList = table
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Border = 0
        table.ID = "TableUserList"
        table.EnableViewState = False
        CType(table, IAttributeAccessor).SetAttribute("class", "Table")
        __BuildControl__control14(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "Centered Top")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim table As HtmlTable
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelUserCountDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        table = __BuildControlTableUserList()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control12()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control13()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRUserCount() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRUserCount = row
        row.ID = "TRUserCount"
        __BuildControl__control11(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSubAdminCount() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSubAdminCount = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSubAdminCount"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Sub Administrators:"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName Top TCAdmin_VerticalSpacer")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelSubAdminCount()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSubAdminCountDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSubAdminCountDisplay = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSubAdminCountDisplay"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonViewSubAdmins() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonViewSubAdmins = ctrl
        ctrl.SkinID = "LinkButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LinkButtonViewSubAdmins"
        ctrl.EnableViewState = False
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("[ View ]"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "Top")
        Dim button As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        button = __BuildControlLinkButtonViewSubAdmins()
        parser.AddParsedSubObject(button)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control23(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control24()
        __ctrl.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control23(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control22()
        __ctrl.Add(row)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTableSubAdminList() As HtmlTable
        Dim table As New HtmlTable()
        TableSubAdminList = table
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Border = 0
        table.ID = "TableSubAdminList"
        table.EnableViewState = False
        CType(table, IAttributeAccessor).SetAttribute("class", "Table")
        __BuildControl__control21(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "Centered Top")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim table As HtmlTable
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelSubAdminCountDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        table = __BuildControlTableSubAdminList()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control19()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control20()
        __ctrl.Add(secondCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRSubAdminCount() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRSubAdminCount = row
        row.ID = "TRSubAdminCount"
        __BuildControl__control18(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_usersummary_ascx)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManager1()
        Dim userRow, subAdminRow As HtmlTableRow
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxManager)
        userRow = __BuildControlTRUserCount()
        parser.AddParsedSubObject(userRow)
        subAdminRow = __BuildControlTRSubAdminCount()
        parser.AddParsedSubObject(subAdminRow)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf)
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write(vbCrLf & "    ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write(vbCrLf)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
