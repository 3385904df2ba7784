Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Global.Web.GameHosting.GamePermissions

    '''<summary>
    '''Control __BuildControl__control204.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLivePlayerStatsResellerOverride()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLivePlayerStatsUserAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLivePlayerStatsUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLivePlayerStatsUserAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLivePlayerStatsUserAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control205.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLivePlayerStatsUserAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control200.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control200(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell
        tmp = Me.__BuildControl__control201()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control202()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control203()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control204()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control205()
        __ctrl.Add(tmp)
    End Sub

    '''<summary>
    '''Control __BuildControl__control199.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __tableRow As System.Web.UI.HtmlControls.HtmlTableRow
        __tableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        CType(__tableRow, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "LivePlayerStats")
        Me.__BuildControl__control200(__tableRow.Cells)
        __ctrl = __tableRow

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabelLiveCpuStats.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelLiveCpuStats() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        Dim __control As TCAdmin.SDK.Web.UI.Label

        __control = New TCAdmin.SDK.Web.UI.Label()
        Me.LabelLiveCpuStats = __control

        __control.SkinID = "Label"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "LabelLiveCpuStats"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__control, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Live CPU Stats"))
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control208.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.Label
        tmp = Me.__BuildControlLabelLiveCpuStats()
        __parser.AddParsedSubObject(tmp)
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveCpuStatsSubAdminAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveCpuStatsSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveCpuStatsSubAdminAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveCpuStatsSubAdminAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control209.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveCpuStatsSubAdminAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveCpuStatsResellerAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveCpuStatsResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveCpuStatsResellerAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveCpuStatsResellerAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control210.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveCpuStatsResellerAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveCpuStatsResellerOverride.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveCpuStatsResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveCpuStatsResellerOverride = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveCpuStatsResellerOverride"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control211.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveCpuStatsResellerOverride()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveCpuStatsUserAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveCpuStatsUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveCpuStatsUserAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveCpuStatsUserAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control212.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveCpuStatsUserAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control207.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control207(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell
        tmp = Me.__BuildControl__control208()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control209()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control210()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control211()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control212()
        __ctrl.Add(tmp)
    End Sub

    '''<summary>
    '''Control __BuildControl__control206.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __tableRow As System.Web.UI.HtmlControls.HtmlTableRow
        __tableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        CType(__tableRow, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "LiveCpuStats")
        Me.__BuildControl__control207(__tableRow.Cells)
        __ctrl = __tableRow

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabelLiveMemoryStats.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelLiveMemoryStats() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        Dim __control As TCAdmin.SDK.Web.UI.Label

        __control = New TCAdmin.SDK.Web.UI.Label()
        Me.LabelLiveMemoryStats = __control

        __control.SkinID = "Label"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "LabelLiveMemoryStats"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__control, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Live Memory Stats"))
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control215.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.Label
        tmp = Me.__BuildControlLabelLiveMemoryStats()
        __parser.AddParsedSubObject(tmp)
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveMemoryStatsSubAdminAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveMemoryStatsSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveMemoryStatsSubAdminAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveMemoryStatsSubAdminAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control216.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveMemoryStatsSubAdminAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveMemoryStatsResellerAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveMemoryStatsResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveMemoryStatsResellerAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveMemoryStatsResellerAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control217.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control217() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveMemoryStatsResellerAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveMemoryStatsResellerOverride.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveMemoryStatsResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveMemoryStatsResellerOverride = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveMemoryStatsResellerOverride"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control218.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveMemoryStatsResellerOverride()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveMemoryStatsUserAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveMemoryStatsUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveMemoryStatsUserAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveMemoryStatsUserAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control219.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveMemoryStatsUserAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control214.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control214(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell
        tmp = Me.__BuildControl__control215()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control216()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control217()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control218()
        __ctrl.Add(tmp)
        tmp = Me.__BuildControl__control219()
        __ctrl.Add(tmp)
    End Sub

    '''<summary>
    '''Control __BuildControl__control213.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __tableRow As System.Web.UI.HtmlControls.HtmlTableRow
        __tableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        CType(__tableRow, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "LiveMemoryStats")
        Me.__BuildControl__control214(__tableRow.Cells)
        __ctrl = __tableRow

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabelLiveBandwidthStats.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelLiveBandwidthStats() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        Dim __control As TCAdmin.SDK.Web.UI.Label

        __control = New TCAdmin.SDK.Web.UI.Label()
        Me.LabelLiveBandwidthStats = __control

        __control.SkinID = "Label"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "LabelLiveBandwidthStats"
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__control, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Live Bandwidth Stats"))
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control222.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control222() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.Label
        tmp = Me.__BuildControlLabelLiveBandwidthStats()
        __parser.AddParsedSubObject(tmp)
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveBandwidthStatsSubAdminAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveBandwidthStatsSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveBandwidthStatsSubAdminAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveBandwidthStatsSubAdminAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control223.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control223() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveBandwidthStatsSubAdminAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveBandwidthStatsResellerAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveBandwidthStatsResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveBandwidthStatsResellerAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveBandwidthStatsResellerAccess"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control224.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control224() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveBandwidthStatsResellerAccess()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveBandwidthStatsResellerOverride.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveBandwidthStatsResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveBandwidthStatsResellerOverride = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveBandwidthStatsResellerOverride"
        __ctrl = __control

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control225.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control225() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __tableCell As System.Web.UI.HtmlControls.HtmlTableCell
        __tableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__tableCell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__tableCell, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim tmp As TCAdmin.SDK.Web.UI.CheckBox
        tmp = Me.__BuildControlCheckBoxLiveBandwidthStatsResellerOverride()
        __parser.AddParsedSubObject(tmp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        __ctrl = __tableCell

        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlCheckBoxLiveBandwidthStatsUserAccess.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxLiveBandwidthStatsUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        Dim __control As TCAdmin.SDK.Web.UI.CheckBox

        __control = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxLiveBandwidthStatsUserAccess = __control

        __control.SkinID = "CheckBox"
        __control.ApplyStyleSheetSkin(Me.Page)
        __control.ID = "CheckBoxLiveBandwidthStatsUserAccess"
        __ctrl = __control

        Return __ctrl
    End Function

End Class
End Namespace
