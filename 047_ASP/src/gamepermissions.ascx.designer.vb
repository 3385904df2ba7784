Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
        Inherits Global.Web.GameHosting.GamePermissions

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelConfigFiles() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelConfigFiles = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelConfigFiles"
            Dim parser As IParserAccessor = label
            parser.AddParsedSubObject(New LiteralControl("Configuration Files"))
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            label = __BuildControlLabelConfigFiles()
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxConfigFilesSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxConfigFilesSubAdminAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxConfigFilesSubAdminAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxConfigFilesSubAdminAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxConfigFilesResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxConfigFilesResellerAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxConfigFilesResellerAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxConfigFilesResellerAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxConfigFilesResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxConfigFilesResellerOverride = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxConfigFilesResellerOverride"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxConfigFilesResellerOverride()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxConfigFilesUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxConfigFilesUserAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxConfigFilesUserAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxConfigFilesUserAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal cells As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control26()
            cells.Add(labelCell)
            Dim subAdminCell As HtmlTableCell = __BuildControl__control27()
            cells.Add(subAdminCell)
            Dim resellerCell As HtmlTableCell = __BuildControl__control28()
            cells.Add(resellerCell)
            Dim overrideCell As HtmlTableCell = __BuildControl__control29()
            cells.Add(overrideCell)
            Dim userCell As HtmlTableCell = __BuildControl__control30()
            cells.Add(userCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As HtmlTableRow
            Dim row As New HtmlTableRow()
            DirectCast(row, IAttributeAccessor).SetAttribute("PermissionKey", "ConfigFiles")
            __BuildControl__control25(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelRConClient() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelRConClient = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelRConClient"
            Dim parser As IParserAccessor = label
            parser.AddParsedSubObject(New LiteralControl("RCon Client"))
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            label = __BuildControlLabelRConClient()
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxRConClientSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxRConClientSubAdminAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxRConClientSubAdminAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxRConClientSubAdminAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxRConClientResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxRConClientResellerAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxRConClientResellerAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxRConClientResellerAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxRConClientResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxRConClientResellerOverride = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxRConClientResellerOverride"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxRConClientResellerOverride()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxRConClientUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxRConClientUserAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxRConClientUserAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxRConClientUserAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal cells As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control33()
            cells.Add(labelCell)
            Dim subAdminCell As HtmlTableCell = __BuildControl__control34()
            cells.Add(subAdminCell)
            Dim resellerCell As HtmlTableCell = __BuildControl__control35()
            cells.Add(resellerCell)
            Dim overrideCell As HtmlTableCell = __BuildControl__control36()
            cells.Add(overrideCell)
            Dim userCell As HtmlTableCell = __BuildControl__control37()
            cells.Add(userCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As HtmlTableRow
            Dim row As New HtmlTableRow()
            DirectCast(row, IAttributeAccessor).SetAttribute("PermissionKey", "RConClient")
            __BuildControl__control32(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFileManagerAccess() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelFileManagerAccess = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelFileManagerAccess"
            Dim parser As IParserAccessor = label
            parser.AddParsedSubObject(New LiteralControl("File Manager"))
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            label = __BuildControlLabelFileManagerAccess()
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxFileManagerSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxFileManagerSubAdminAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxFileManagerSubAdminAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxFileManagerSubAdminAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxFileManagerResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxFileManagerResellerAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxFileManagerResellerAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxFileManagerResellerAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxFileManagerResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxFileManagerResellerOverride = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxFileManagerResellerOverride"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxFileManagerResellerOverride()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxFileManagerUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxFileManagerUserAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxFileManagerUserAccess"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "text-align:center")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            checkBox = __BuildControlCheckBoxFileManagerUserAccess()
            parser.AddParsedSubObject(checkBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control39(ByVal cells As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control40()
            cells.Add(labelCell)
            Dim subAdminCell As HtmlTableCell = __BuildControl__control41()
            cells.Add(subAdminCell)
            Dim resellerCell As HtmlTableCell = __BuildControl__control42()
            cells.Add(resellerCell)
            Dim overrideCell As HtmlTableCell = __BuildControl__control43()
            cells.Add(overrideCell)
            Dim userCell As HtmlTableCell = __BuildControl__control44()
            cells.Add(userCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As HtmlTableRow
            Dim row As New HtmlTableRow()
            DirectCast(row, IAttributeAccessor).SetAttribute("PermissionKey", "FileManager")
            __BuildControl__control39(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFtpAccess() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelFtpAccess = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelFtpAccess"
            Dim parser As IParserAccessor = label
            parser.AddParsedSubObject(New LiteralControl("FTP"))
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim label As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            label = __BuildControlLabelFtpAccess()
            parser.AddParsedSubObject(label)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxFtpSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxFtpSubAdminAccess = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxFtpSubAdminAccess"
            Return checkBox
        End Function
    End Class
End Namespace
