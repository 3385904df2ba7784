Option Strict Off
Option Explicit On

Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Global.Web.GameHosting.GamePermissions

    '''<summary>
    '''__BuildControl__control160 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control160() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledRestartSubAdminAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxScheduledRestartResellerAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxScheduledRestartResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScheduledRestartResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScheduledRestartResellerAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control161() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledRestartResellerAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxScheduledRestartResellerOverrides control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxScheduledRestartResellerOverrides() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScheduledRestartResellerOverrides = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScheduledRestartResellerOverrides"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control162 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control162() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center;display:none;">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledRestartResellerOverrides)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxScheduledRestartUserAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxScheduledRestartUserAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScheduledRestartUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScheduledRestartUserAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control163() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledRestartUserAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control158 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control158(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        'LabelScheduledRestart
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control159()
        __ctrl.Add(__ctrl1)

        'CheckBoxScheduledRestartSubAdminAccess
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control160()
        __ctrl.Add(__ctrl2)

        'CheckBoxScheduledRestartResellerAccess
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control161()
        __ctrl.Add(__ctrl3)

        'CheckBoxScheduledRestartResellerOverrides
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control162()
        __ctrl.Add(__ctrl4)

        'CheckBoxScheduledRestartUserAccess
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control163()
        __ctrl.Add(__ctrl5)
    End Sub

    '''<summary>
    '''__BuildControl__control157 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control157() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        '<tr PermissionKey="ScheduledRestart">
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "ScheduledRestart")
        Me.__BuildControl__control158(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''LabelScheduledScript control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelScheduledScript() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New TCAdmin.SDK.Web.UI.Label()
        Me.LabelScheduledScript = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelScheduledScript"
        __parser = __ctrl

        '"Scheduled Script"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Scheduled Script"))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control166() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="FieldValue">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlLabelScheduledScript)
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxScheduledScriptSubAdminAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxScheduledScriptSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScheduledScriptSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScheduledScriptSubAdminAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control167() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledScriptSubAdminAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxScheduledScriptResellerAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxScheduledScriptResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScheduledScriptResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScheduledScriptResellerAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control168() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledScriptResellerAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxScheduledScriptResellerOverrides control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxScheduledScriptResellerOverrides() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScheduledScriptResellerOverrides = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScheduledScriptResellerOverrides"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control169() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center;display:none;">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledScriptResellerOverrides)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxScheduledScriptUserAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxScheduledScriptUserAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxScheduledScriptUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxScheduledScriptUserAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control170() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxScheduledScriptUserAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control165(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        'LabelScheduledScript
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control166()
        __ctrl.Add(__ctrl1)

        'CheckBoxScheduledScriptSubAdminAccess
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control167()
        __ctrl.Add(__ctrl2)

        'CheckBoxScheduledScriptResellerAccess
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control168()
        __ctrl.Add(__ctrl3)

        'CheckBoxScheduledScriptResellerOverrides
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control169()
        __ctrl.Add(__ctrl4)

        'CheckBoxScheduledScriptUserAccess
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control170()
        __ctrl.Add(__ctrl5)
    End Sub

    '''<summary>
    '''__BuildControl__control164 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control164() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        '<tr PermissionKey="ScheduledScript">
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "ScheduledScript")
        Me.__BuildControl__control165(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''LabelFastDownloadSync control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelFastDownloadSync() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New TCAdmin.SDK.Web.UI.Label()
        Me.LabelFastDownloadSync = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelFastDownloadSync"
        __parser = __ctrl

        '"Fast Downloads Sync"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Fast Downloads Sync"))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control173() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="FieldValue">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlLabelFastDownloadSync)
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxFastDownloadSyncSubAdminAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxFastDownloadSyncSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxFastDownloadSyncSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxFastDownloadSyncSubAdminAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control174() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxFastDownloadSyncSubAdminAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxFastDownloadSyncResellerAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxFastDownloadSyncResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxFastDownloadSyncResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxFastDownloadSyncResellerAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxFastDownloadSyncResellerAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxFastDownloadSyncResellerOverrides control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxFastDownloadSyncResellerOverrides() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxFastDownloadSyncResellerOverrides = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxFastDownloadSyncResellerOverrides"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control176() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center;display:none;">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;display:none;")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxFastDownloadSyncResellerOverrides)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxFastDownloadSyncUserAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxFastDownloadSyncUserAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxFastDownloadSyncUserAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxFastDownloadSyncUserAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control177 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control177() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxFastDownloadSyncUserAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control172(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        'LabelFastDownloadSync
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control173()
        __ctrl.Add(__ctrl1)

        'CheckBoxFastDownloadSyncSubAdminAccess
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control174()
        __ctrl.Add(__ctrl2)

        'CheckBoxFastDownloadSyncResellerAccess
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control175()
        __ctrl.Add(__ctrl3)

        'CheckBoxFastDownloadSyncResellerOverrides
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control176()
        __ctrl.Add(__ctrl4)

        'CheckBoxFastDownloadSyncUserAccess
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control177()
        __ctrl.Add(__ctrl5)
    End Sub

    '''<summary>
    '''__BuildControl__control171 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control171() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        '<tr PermissionKey="FastDlSync">
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("PermissionKey", "FastDlSync")
        Me.__BuildControl__control172(__ctrl.Cells)
        Return __ctrl
    End Function

    '''<summary>
    '''LabelPlayerStats control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelPlayerStats() As TCAdmin.SDK.Web.UI.Label

        Dim __ctrl As TCAdmin.SDK.Web.UI.Label

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New TCAdmin.SDK.Web.UI.Label()
        Me.LabelPlayerStats = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPlayerStats"
        __parser = __ctrl

        '"Player Stats"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Player Stats"))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control180 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control180() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="FieldValue">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlLabelPlayerStats)
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxPlayerStatsSubAdminAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxPlayerStatsSubAdminAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxPlayerStatsSubAdminAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxPlayerStatsSubAdminAccess"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control181 builder.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control181() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        '"<td class="Centered" style="text-align:center">
        '            "
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Centered")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center")
        __parser = __ctrl

        '"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __parser.AddParsedSubObject(__BuildControlCheckBoxPlayerStatsSubAdminAccess)

        '"
        '        </td>"
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    '''<summary>
    '''CheckBoxPlayerStatsResellerAccess control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxPlayerStatsResellerAccess() As TCAdmin.SDK.Web.UI.CheckBox

        Dim __ctrl As TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxPlayerStatsResellerAccess = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxPlayerStatsResellerAccess"
        Return __ctrl
    End Function


End Class
End Namespace
