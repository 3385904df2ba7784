Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Global.Web.GameHosting.GamePermissions

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "FieldValue"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl2 = Me.__BuildControlLabelScheduledReinstall

        __parser.AddParsedSubObject(__ctrl2)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledReinstallSubAdminAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledReinstallSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledReinstallSubAdminAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledReinstallSubAdminAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledReinstallSubAdminAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledReinstallResellerAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledReinstallResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledReinstallResellerAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledReinstallResellerAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledReinstallResellerAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledReinstallResellerOverrides control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledReinstallResellerOverrides() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledReinstallResellerOverrides = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledReinstallResellerOverrides"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control141() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center;display:none;"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledReinstallResellerOverrides

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledReinstallUserAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledReinstallUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledReinstallUserAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledReinstallUserAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledReinstallUserAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control137(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

    Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control138

        __ctrl.Add(__ctrl1)

    Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control139

        __ctrl.Add(__ctrl2)

    Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control140

        __ctrl.Add(__ctrl3)

    Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control141

        __ctrl.Add(__ctrl4)

    Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control142

        __ctrl.Add(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control136() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes("PermissionKey") = "ScheduledReinstall"

        Me.__BuildControl__control137(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabelGameSwitcher control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameSwitcher() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameSwitcher = __ctrl

        __ctrl.SkinId = "Label"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "LabelGameSwitcher"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Switcher"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "FieldValue"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl2 = Me.__BuildControlLabelGameSwitcher

        __parser.AddParsedSubObject(__ctrl2)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxGameSwitcherSubAdminAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameSwitcherSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxGameSwitcherSubAdminAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxGameSwitcherSubAdminAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxGameSwitcherSubAdminAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxGameSwitcherResellerAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameSwitcherResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxGameSwitcherResellerAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxGameSwitcherResellerAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxGameSwitcherResellerAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxGameSwitcherResellerOverrides control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameSwitcherResellerOverrides() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxGameSwitcherResellerOverrides = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxGameSwitcherResellerOverrides"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center;display:none;"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxGameSwitcherResellerOverrides

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxGameSwitcherUserAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameSwitcherUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxGameSwitcherUserAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxGameSwitcherUserAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxGameSwitcherUserAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control144(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

    Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control145

        __ctrl.Add(__ctrl1)

    Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control146

        __ctrl.Add(__ctrl2)

    Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control147

        __ctrl.Add(__ctrl3)

    Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control148

        __ctrl.Add(__ctrl4)

    Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control149

        __ctrl.Add(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes("PermissionKey") = "GameSwitcher"

        Me.__BuildControl__control144(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabelScheduledGameSwitcher control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelScheduledGameSwitcher() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelScheduledGameSwitcher = __ctrl

        __ctrl.SkinId = "Label"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "LabelScheduledGameSwitcher"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Scheduled Switcher"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "FieldValue"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl2 = Me.__BuildControlLabelScheduledGameSwitcher

        __parser.AddParsedSubObject(__ctrl2)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledGameSwitcherSubAdminAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledGameSwitcherSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledGameSwitcherSubAdminAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledGameSwitcherSubAdminAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledGameSwitcherSubAdminAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledGameSwitcherResellerAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledGameSwitcherResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledGameSwitcherResellerAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledGameSwitcherResellerAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledGameSwitcherResellerAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledGameSwitcherResellerOverrides control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledGameSwitcherResellerOverrides() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledGameSwitcherResellerOverrides = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledGameSwitcherResellerOverrides"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center;display:none;"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledGameSwitcherResellerOverrides

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledGameSwitcherUserAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledGameSwitcherUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledGameSwitcherUserAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledGameSwitcherUserAccess"

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "Centered"
        __ctrl.Attributes("style") = "text-align:center"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl2 = Me.__BuildControlCheckBoxScheduledGameSwitcherUserAccess

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control151(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

    Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control152

        __ctrl.Add(__ctrl1)

    Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control153

        __ctrl.Add(__ctrl2)

    Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl3 = Me.__BuildControl__control154

        __ctrl.Add(__ctrl3)

    Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl4 = Me.__BuildControl__control155

        __ctrl.Add(__ctrl4)

    Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl5 = Me.__BuildControl__control156

        __ctrl.Add(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl.Attributes("PermissionKey") = "ScheduledGameSwitcher"

        Me.__BuildControl__control151(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabelScheduledRestart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelScheduledRestart() As Global.TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelScheduledRestart = __ctrl

        __ctrl.SkinId = "Label"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "LabelScheduledRestart"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Scheduled Restart"))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Attributes("class") = "FieldValue"

    Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            "))

    Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl2 = Me.__BuildControlLabelScheduledRestart

        __parser.AddParsedSubObject(__ctrl2)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlCheckBoxScheduledRestartSubAdminAccess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxScheduledRestartSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxScheduledRestartSubAdminAccess = __ctrl

        __ctrl.SkinId = "CheckBox"

        __ctrl.ApplyStyleSheetSkin(Page)

        __ctrl.ID = "CheckBoxScheduledRestartSubAdminAccess"

        Return __ctrl

    End Function

End Class
End Namespace
