Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Global.Web.GameHosting.GamePermissions

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control109(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control110()
        cells.Add(cell1)
        Dim cell2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control111()
        cells.Add(cell2)
        Dim cell3 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control112()
        cells.Add(cell3)
        Dim cell4 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control113()
        cells.Add(cell4)
        Dim cell5 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control114()
        cells.Add(cell5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        CType(row, Global.System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "MapPacks")
        __BuildControl__control109(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSteamUpdate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSteamUpdate = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSteamUpdate"
        Dim parser As Global.System.Web.UI.IParserAccessor = label
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Steam Update"))
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelSteamUpdate()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSteamUpdateSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSteamUpdateSubAdminAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxSteamUpdateSubAdminAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxSteamUpdateSubAdminAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSteamUpdateResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSteamUpdateResellerAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxSteamUpdateResellerAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxSteamUpdateResellerAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSteamUpdateResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSteamUpdateResellerOverride = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxSteamUpdateResellerOverride"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxSteamUpdateResellerOverride()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxSteamUpdateUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxSteamUpdateUserAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxSteamUpdateUserAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxSteamUpdateUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control117()
        cells.Add(cell1)
        Dim cell2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control118()
        cells.Add(cell2)
        Dim cell3 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control119()
        cells.Add(cell3)
        Dim cell4 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control120()
        cells.Add(cell4)
        Dim cell5 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control121()
        cells.Add(cell5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        CType(row, Global.System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "SteamUpdate")
        __BuildControl__control116(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelPunkbusterUpdate() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPunkbusterUpdate = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelPunkbusterUpdate"
        Dim parser As Global.System.Web.UI.IParserAccessor = label
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Punkbuster " & vbCrLf & "            Update"))
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelPunkbusterUpdate()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPunkbusterUpdateSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPunkbusterUpdateSubAdminAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxPunkbusterUpdateSubAdminAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxPunkbusterUpdateSubAdminAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPunkbusterUpdateResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPunkbusterUpdateResellerAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxPunkbusterUpdateResellerAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxPunkbusterUpdateResellerAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPunkbusterUpdateResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPunkbusterUpdateResellerOverride = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxPunkbusterUpdateResellerOverride"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxPunkbusterUpdateResellerOverride()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxPunkbusterUpdateUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxPunkbusterUpdateUserAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxPunkbusterUpdateUserAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxPunkbusterUpdateUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control123(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control124()
        cells.Add(cell1)
        Dim cell2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control125()
        cells.Add(cell2)
        Dim cell3 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control126()
        cells.Add(cell3)
        Dim cell4 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control127()
        cells.Add(cell4)
        Dim cell5 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control128()
        cells.Add(cell5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        CType(row, Global.System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "PunkbusterUpdate")
        __BuildControl__control123(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelReinstall() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelReinstall = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelReinstall"
        Dim parser As Global.System.Web.UI.IParserAccessor = label
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Reinstall"))
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        label = __BuildControlLabelReinstall()
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxReinstallSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxReinstallSubAdminAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxReinstallSubAdminAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxReinstallSubAdminAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxReinstallResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxReinstallResellerAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxReinstallResellerAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxReinstallResellerAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxReinstallResellerOverrides() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxReinstallResellerOverrides = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxReinstallResellerOverrides"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxReinstallResellerOverrides()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxReinstallUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxReinstallUserAccess = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxReinstallUserAccess"
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        checkBox = __BuildControlCheckBoxReinstallUserAccess()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control130(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim cell1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control131()
        cells.Add(cell1)
        Dim cell2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control132()
        cells.Add(cell2)
        Dim cell3 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control133()
        cells.Add(cell3)
        Dim cell4 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control134()
        cells.Add(cell4)
        Dim cell5 As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control135()
        cells.Add(cell5)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        CType(row, Global.System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "Reinstall")
        __BuildControl__control130(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelScheduledReinstall() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelScheduledReinstall = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelScheduledReinstall"
        Dim parser As Global.System.Web.UI.IParserAccessor = label
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Scheduled Reinstall"))
        Return label
    End Function

End Class
End Namespace
