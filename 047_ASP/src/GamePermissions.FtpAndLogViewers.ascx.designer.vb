Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Global.Web.GameHosting.GamePermissions

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control48() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxFtpSubAdminAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxFtpResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxFtpResellerAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxFtpResellerAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxFtpResellerAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxFtpResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxFtpResellerOverride = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxFtpResellerOverride"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control50() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center;display:none;")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxFtpResellerOverride

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxFtpUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxFtpUserAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxFtpUserAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxFtpUserAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control46(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control47

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control48

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control49

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control50

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control51

        __ctrl.Add(__ctrl5)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes.Add("PermissionKey", "Ftp")

        __BuildControl__control46(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelLogViewer() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelLogViewer = __ctrl

        __ctrl.SkinID = "Label"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "LabelLogViewer"

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Log " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            Viewer"))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "FieldValue")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label

        __ctrl1 = Me.__BuildControlLabelLogViewer

        __parser.AddParsedSubObject(__ctrl1)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerSubAdminAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerSubAdminAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerSubAdminAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerResellerAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerResellerAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerResellerAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerResellerOverride = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerResellerOverride"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center;display:none;")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerResellerOverride

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerUserAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerUserAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerUserAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control53(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control54

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control55

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control56

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control57

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control58

        __ctrl.Add(__ctrl5)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes.Add("PermissionKey", "LogViewer")

        __BuildControl__control53(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelLogViewerTextConsole() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelLogViewerTextConsole = __ctrl

        __ctrl.SkinID = "Label"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "LabelLogViewerTextConsole"

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Log " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            Viewer (Text Console Output)"))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "FieldValue")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label

        __ctrl1 = Me.__BuildControlLabelLogViewerTextConsole

        __parser.AddParsedSubObject(__ctrl1)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerTextConsoleSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerTextConsoleSubAdminAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerTextConsoleSubAdminAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerTextConsoleSubAdminAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerTextConsoleResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerTextConsoleResellerAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerTextConsoleResellerAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerTextConsoleResellerAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerTextConsoleResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerTextConsoleResellerOverride = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerTextConsoleResellerOverride"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center;display:none;")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerTextConsoleResellerOverride

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerTextConsoleUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerTextConsoleUserAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerTextConsoleUserAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerTextConsoleUserAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control60(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control61

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control62

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control63

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control64

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control65

        __ctrl.Add(__ctrl5)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes.Add("PermissionKey", "LogViewerTextConsole")

        __BuildControl__control60(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelLogViewerServiceActivity() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelLogViewerServiceActivity = __ctrl

        __ctrl.SkinID = "Label"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "LabelLogViewerServiceActivity"

        __parser = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Log " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            Viewer (Service Activity Logs)"))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "FieldValue")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.Label

        __ctrl1 = Me.__BuildControlLabelLogViewerServiceActivity

        __parser.AddParsedSubObject(__ctrl1)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerServiceActivitySubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerServiceActivitySubAdminAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerServiceActivitySubAdminAccess"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.Attributes.Add("class", "Centered")

        __ctrl.Attributes.Add("style", "text-align:center")

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

        Dim __ctrl1 As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl1 = Me.__BuildControlCheckBoxLogViewerServiceActivitySubAdminAccess

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLogViewerServiceActivityResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxLogViewerServiceActivityResellerAccess = __ctrl

        __ctrl.SkinID = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "CheckBoxLogViewerServiceActivityResellerAccess"

        Return __ctrl

    End Function

End Class
End Namespace
