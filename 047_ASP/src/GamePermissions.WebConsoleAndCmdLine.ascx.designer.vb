Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Web.GameHosting.GamePermissions

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxLogViewerServiceActivityResellerAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxLogViewerServiceActivityResellerAccess = Me.__BuildControlCheckBoxLogViewerServiceActivityResellerAccess

        __parser1.AddParsedSubObject(CheckBoxLogViewerServiceActivityResellerAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxLogViewerServiceActivityResellerOverride control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxLogViewerServiceActivityResellerOverride() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerServiceActivityResellerOverride = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxLogViewerServiceActivityResellerOverride"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center;display:none;")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxLogViewerServiceActivityResellerOverride As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxLogViewerServiceActivityResellerOverride = Me.__BuildControlCheckBoxLogViewerServiceActivityResellerOverride

        __parser1.AddParsedSubObject(CheckBoxLogViewerServiceActivityResellerOverride)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxLogViewerServiceActivityUserAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxLogViewerServiceActivityUserAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerServiceActivityUserAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxLogViewerServiceActivityUserAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxLogViewerServiceActivityUserAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxLogViewerServiceActivityUserAccess = Me.__BuildControlCheckBoxLogViewerServiceActivityUserAccess

        __parser1.AddParsedSubObject(CheckBoxLogViewerServiceActivityUserAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control67(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim control68 As System.Web.UI.HtmlControls.HtmlTableCell

        control68 = Me.__BuildControl__control68()

        __ctrl.Add(control68)

        Dim control69 As System.Web.UI.HtmlControls.HtmlTableCell

        control69 = Me.__BuildControl__control69()

        __ctrl.Add(control69)

        Dim control70 As System.Web.UI.HtmlControls.HtmlTableCell

        control70 = Me.__BuildControl__control70()

        __ctrl.Add(control70)

        Dim control71 As System.Web.UI.HtmlControls.HtmlTableCell

        control71 = Me.__BuildControl__control71()

        __ctrl.Add(control71)

        Dim control72 As System.Web.UI.HtmlControls.HtmlTableCell

        control72 = Me.__BuildControl__control72()

        __ctrl.Add(control72)

    End Sub

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes.Add("PermissionKey", "LogViewerServiceActivity")

        Me.__BuildControl__control67(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabelWebConsole control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWebConsole() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelWebConsole = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelWebConsole"

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Web Console"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "FieldValue")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim LabelWebConsole As TCAdmin.SDK.Web.UI.Label

        LabelWebConsole = Me.__BuildControlLabelWebConsole

        __parser1.AddParsedSubObject(LabelWebConsole)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxWebConsoleSubAdminAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWebConsoleSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxWebConsoleSubAdminAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxWebConsoleSubAdminAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxWebConsoleSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxWebConsoleSubAdminAccess = Me.__BuildControlCheckBoxWebConsoleSubAdminAccess

        __parser1.AddParsedSubObject(CheckBoxWebConsoleSubAdminAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxWebConsoleResellerAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWebConsoleResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxWebConsoleResellerAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxWebConsoleResellerAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxWebConsoleResellerAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxWebConsoleResellerAccess = Me.__BuildControlCheckBoxWebConsoleResellerAccess

        __parser1.AddParsedSubObject(CheckBoxWebConsoleResellerAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxWebConsoleResellerOverride control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWebConsoleResellerOverride() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxWebConsoleResellerOverride = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxWebConsoleResellerOverride"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center;display:none;")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxWebConsoleResellerOverride As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxWebConsoleResellerOverride = Me.__BuildControlCheckBoxWebConsoleResellerOverride

        __parser1.AddParsedSubObject(CheckBoxWebConsoleResellerOverride)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxWebConsoleUserAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWebConsoleUserAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxWebConsoleUserAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxWebConsoleUserAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxWebConsoleUserAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxWebConsoleUserAccess = Me.__BuildControlCheckBoxWebConsoleUserAccess

        __parser1.AddParsedSubObject(CheckBoxWebConsoleUserAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim control75 As System.Web.UI.HtmlControls.HtmlTableCell

        control75 = Me.__BuildControl__control75()

        __ctrl.Add(control75)

        Dim control76 As System.Web.UI.HtmlControls.HtmlTableCell

        control76 = Me.__BuildControl__control76()

        __ctrl.Add(control76)

        Dim control77 As System.Web.UI.HtmlControls.HtmlTableCell

        control77 = Me.__BuildControl__control77()

        __ctrl.Add(control77)

        Dim control78 As System.Web.UI.HtmlControls.HtmlTableCell

        control78 = Me.__BuildControl__control78()

        __ctrl.Add(control78)

        Dim control79 As System.Web.UI.HtmlControls.HtmlTableCell

        control79 = Me.__BuildControl__control79()

        __ctrl.Add(control79)

    End Sub

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes.Add("PermissionKey", "WebConsole")

        Me.__BuildControl__control74(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabelCmdLineChanger control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCmdLineChanger() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelCmdLineChanger = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCmdLineChanger"

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Predefined Commandlines"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "FieldValue")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim LabelCmdLineChanger As TCAdmin.SDK.Web.UI.Label

        LabelCmdLineChanger = Me.__BuildControlLabelCmdLineChanger

        __parser1.AddParsedSubObject(LabelCmdLineChanger)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxCmdLineChangerSubAdminAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineChangerSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxCmdLineChangerSubAdminAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineChangerSubAdminAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxCmdLineChangerSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxCmdLineChangerSubAdminAccess = Me.__BuildControlCheckBoxCmdLineChangerSubAdminAccess

        __parser1.AddParsedSubObject(CheckBoxCmdLineChangerSubAdminAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxCmdLineChangerResellerAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineChangerResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxCmdLineChangerResellerAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineChangerResellerAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxCmdLineChangerResellerAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxCmdLineChangerResellerAccess = Me.__BuildControlCheckBoxCmdLineChangerResellerAccess

        __parser1.AddParsedSubObject(CheckBoxCmdLineChangerResellerAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxCmdLineChangerResellerOverride control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineChangerResellerOverride() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxCmdLineChangerResellerOverride = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineChangerResellerOverride"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center;display:none;")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxCmdLineChangerResellerOverride As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxCmdLineChangerResellerOverride = Me.__BuildControlCheckBoxCmdLineChangerResellerOverride

        __parser1.AddParsedSubObject(CheckBoxCmdLineChangerResellerOverride)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxCmdLineChangerUserAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineChangerUserAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxCmdLineChangerUserAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineChangerUserAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxCmdLineChangerUserAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxCmdLineChangerUserAccess = Me.__BuildControlCheckBoxCmdLineChangerUserAccess

        __parser1.AddParsedSubObject(CheckBoxCmdLineChangerUserAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim control82 As System.Web.UI.HtmlControls.HtmlTableCell

        control82 = Me.__BuildControl__control82()

        __ctrl.Add(control82)

        Dim control83 As System.Web.UI.HtmlControls.HtmlTableCell

        control83 = Me.__BuildControl__control83()

        __ctrl.Add(control83)

        Dim control84 As System.Web.UI.HtmlControls.HtmlTableCell

        control84 = Me.__BuildControl__control84()

        __ctrl.Add(control84)

        Dim control85 As System.Web.UI.HtmlControls.HtmlTableCell

        control85 = Me.__BuildControl__control85()

        __ctrl.Add(control85)

        Dim control86 As System.Web.UI.HtmlControls.HtmlTableCell

        control86 = Me.__BuildControl__control86()

        __ctrl.Add(control86)

    End Sub

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes.Add("PermissionKey", "CmdLineChanger")

        Me.__BuildControl__control81(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabelCmdLineBuilder control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCmdLineBuilder() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        __ctrl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelCmdLineBuilder = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCmdLineBuilder"

        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Custom Commandlines"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "FieldValue")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim LabelCmdLineBuilder As TCAdmin.SDK.Web.UI.Label

        LabelCmdLineBuilder = Me.__BuildControlLabelCmdLineBuilder

        __parser1.AddParsedSubObject(LabelCmdLineBuilder)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxCmdLineBuilderSubAdminAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineBuilderSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxCmdLineBuilderSubAdminAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineBuilderSubAdminAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxCmdLineBuilderSubAdminAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxCmdLineBuilderSubAdminAccess = Me.__BuildControlCheckBoxCmdLineBuilderSubAdminAccess

        __parser1.AddParsedSubObject(CheckBoxCmdLineBuilderSubAdminAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxCmdLineBuilderResellerAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineBuilderResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxCmdLineBuilderResellerAccess = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineBuilderResellerAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser1 As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes.Add("class", "Centered")
        __ctrl.Attributes.Add("style", "text-align:center")

        __parser1 = __ctrl

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "            "))

        Dim CheckBoxCmdLineBuilderResellerAccess As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxCmdLineBuilderResellerAccess = Me.__BuildControlCheckBoxCmdLineBuilderResellerAccess

        __parser1.AddParsedSubObject(CheckBoxCmdLineBuilderResellerAccess)

        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf &
                    "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxCmdLineBuilderResellerOverride control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCmdLineBuilderResellerOverride() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxCmdLineBuilderResellerOverride = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCmdLineBuilderResellerOverride"

        Return __ctrl

    End Function

End Class
End Namespace
