Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports TCAdmin.SDK.Web.UI

Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Global.Web.GameHosting.GamePermissions

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxLiveBandwidthStatsUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control221(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control222()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control223()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control224()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control225()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control226()
        __ctrl.Add(cell5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        DirectCast(row, IAttributeAccessor).SetAttribute("PermissionKey", "LiveBandwidthStats")
        __BuildControl__control221(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRepair() As Label
        Dim label As Label = New Label()
        LabelRepair = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelRepair"
        Dim parser As IParserAccessor = label
        parser.AddParsedSubObject(New LiteralControl("Repair File Permissions"))
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelRepair()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRepairSubAdminAccess() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxRepairSubAdminAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxRepairSubAdminAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxRepairSubAdminAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRepairResellerAccess() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxRepairResellerAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxRepairResellerAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxRepairResellerAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRepairResellerOverride() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxRepairResellerOverride = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxRepairResellerOverride"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxRepairResellerOverride()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxRepairUserAccess() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxRepairUserAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxRepairUserAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxRepairUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control228(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control229()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control230()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control231()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control232()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control233()
        __ctrl.Add(cell5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        DirectCast(row, IAttributeAccessor).SetAttribute("PermissionKey", "Repair")
        __BuildControl__control228(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelBukGet() As Label
        Dim label As Label = New Label()
        LabelBukGet = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelBukGet"
        Dim parser As IParserAccessor = label
        parser.AddParsedSubObject(New LiteralControl("BukGet"))
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelBukGet()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxBukGetSubAdminAccess() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxBukGetSubAdminAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxBukGetSubAdminAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxBukGetSubAdminAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxBukGetResellerAccess() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxBukGetResellerAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxBukGetResellerAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxBukGetResellerAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxBukGetResellerOverride() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxBukGetResellerOverride = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxBukGetResellerOverride"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxBukGetResellerOverride()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxBukGetUserAccess() As CheckBox
        Dim checkBox As CheckBox = New CheckBox()
        CheckBoxBukGetUserAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxBukGetUserAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxBukGetUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control235(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control236()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control237()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control238()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control239()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control240()
        __ctrl.Add(cell5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        DirectCast(row, IAttributeAccessor).SetAttribute("PermissionKey", "BukGet")
        __BuildControl__control235(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As HtmlTableRowCollection)
        Dim row3 As HtmlTableRow = __BuildControl__control3()
        __ctrl.Add(row3)
        Dim row10 As HtmlTableRow = __BuildControl__control10()
        __ctrl.Add(row10)
        Dim row17 As HtmlTableRow = __BuildControl__control17()
        __ctrl.Add(row17)
        Dim row24 As HtmlTableRow = __BuildControl__control24()
        __ctrl.Add(row24)
        Dim row31 As HtmlTableRow = __BuildControl__control31()
        __ctrl.Add(row31)
        Dim row38 As HtmlTableRow = __BuildControl__control38()
        __ctrl.Add(row38)
        Dim row45 As HtmlTableRow = __BuildControl__control45()
        __ctrl.Add(row45)
        Dim row52 As HtmlTableRow = __BuildControl__control52()
        __ctrl.Add(row52)
        Dim row59 As HtmlTableRow = __BuildControl__control59()
        __ctrl.Add(row59)
        Dim row66 As HtmlTableRow = __BuildControl__control66()
        __ctrl.Add(row66)
        Dim row73 As HtmlTableRow = __BuildControl__control73()
        __ctrl.Add(row73)
        Dim row80 As HtmlTableRow = __BuildControl__control80()
        __ctrl.Add(row80)
        Dim row87 As HtmlTableRow = __BuildControl__control87()
        __ctrl.Add(row87)
        Dim row94 As HtmlTableRow = __BuildControl__control94()
        __ctrl.Add(row94)
        Dim row101 As HtmlTableRow = __BuildControl__control101()
        __ctrl.Add(row101)
        Dim row108 As HtmlTableRow = __BuildControl__control108()
        __ctrl.Add(row108)
        Dim row115 As HtmlTableRow = __BuildControl__control115()
        __ctrl.Add(row115)
        Dim row122 As HtmlTableRow = __BuildControl__control122()
        __ctrl.Add(row122)
        Dim row129 As HtmlTableRow = __BuildControl__control129()
        __ctrl.Add(row129)
        Dim row136 As HtmlTableRow = __BuildControl__control136()
        __ctrl.Add(row136)
        Dim row143 As HtmlTableRow = __BuildControl__control143()
        __ctrl.Add(row143)
        Dim row150 As HtmlTableRow = __BuildControl__control150()
        __ctrl.Add(row150)
        Dim row157 As HtmlTableRow = __BuildControl__control157()
        __ctrl.Add(row157)
        Dim row164 As HtmlTableRow = __BuildControl__control164()
        __ctrl.Add(row164)
        Dim row171 As HtmlTableRow = __BuildControl__control171()
        __ctrl.Add(row171)
        Dim row178 As HtmlTableRow = __BuildControl__control178()
        __ctrl.Add(row178)
        Dim row185 As HtmlTableRow = __BuildControl__control185()
        __ctrl.Add(row185)
        Dim row192 As HtmlTableRow = __BuildControl__control192()
        __ctrl.Add(row192)
        Dim row199 As HtmlTableRow = __BuildControl__control199()
        __ctrl.Add(row199)
        Dim row206 As HtmlTableRow = __BuildControl__control206()
        __ctrl.Add(row206)
        Dim row213 As HtmlTableRow = __BuildControl__control213()
        __ctrl.Add(row213)
        Dim row220 As HtmlTableRow = __BuildControl__control220()
        __ctrl.Add(row220)
        Dim row227 As HtmlTableRow = __BuildControl__control227()
        __ctrl.Add(row227)
        Dim row234 As HtmlTableRow = __BuildControl__control234()
        __ctrl.Add(row234)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlPermissionsTable() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        PermissionsTable = table
        DirectCast(table, IAttributeAccessor).SetAttribute("class", "Table TableBorder")
        table.CellSpacing = 1
        table.CellPadding = 0
        table.Border = 0
        table.ID = "PermissionsTable"
        __BuildControl__control2(table.Rows)
        Return table
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamepermissions_ascx)
        Dim explain As HtmlGenericControl = __BuildControlPExplain()
        Dim table As HtmlTable
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(explain)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        table = __BuildControlPermissionsTable()
        parser.AddParsedSubObject(table)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
