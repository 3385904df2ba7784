Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_gamepermissions_ascx
    Inherits Global.Web.GameHosting.GamePermissions
    
    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxPlayerStatsResellerAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxPlayerStatsResellerOverride control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxPlayerStatsResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxPlayerStatsResellerOverride = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPlayerStatsResellerOverride"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center;display:none;"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxPlayerStatsResellerOverride
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxPlayerStatsUserAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxPlayerStatsUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxPlayerStatsUserAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxPlayerStatsUserAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control184() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxPlayerStatsUserAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control179(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control180
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control181
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control182
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control183
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control184
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl.Attributes("PermissionKey") = "PlayerStats"
        Me.__BuildControl__control179(ctrl.Cells)
        Return ctrl
    End Function
    
    '''<summary>
    '''LabelCPUStats control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelCPUStats() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelCPUStats = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCPUStats"
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("CPU Stats"))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control187() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlLabelCPUStats
        parser1.AddParsedSubObject(ctrl1)
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxCPUStatsSubAdminAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxCPUStatsSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxCPUStatsSubAdminAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxCPUStatsSubAdminAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control188() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxCPUStatsSubAdminAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxCPUStatsResellerAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxCPUStatsResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxCPUStatsResellerAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxCPUStatsResellerAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control189() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxCPUStatsResellerAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxCPUStatsResellerOverride control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxCPUStatsResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxCPUStatsResellerOverride = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxCPUStatsResellerOverride"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center;display:none;"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxCPUStatsResellerOverride
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxCPUStatsUserAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxCPUStatsUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxCPUStatsUserAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxCPUStatsUserAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control191() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxCPUStatsUserAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control186(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control187
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control188
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control189
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control190
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control191
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control185 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl.Attributes("PermissionKey") = "CpuStats"
        Me.__BuildControl__control186(ctrl.Cells)
        Return ctrl
    End Function
    
    '''<summary>
    '''LabelMemoryStats control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelMemoryStats() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelMemoryStats = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMemoryStats"
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Memory Stats"))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control194() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlLabelMemoryStats
        parser1.AddParsedSubObject(ctrl1)
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxMemoryStatsSubAdminAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxMemoryStatsSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMemoryStatsSubAdminAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxMemoryStatsSubAdminAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control195() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxMemoryStatsSubAdminAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxMemoryStatsResellerAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxMemoryStatsResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMemoryStatsResellerAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxMemoryStatsResellerAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control196() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxMemoryStatsResellerAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxMemoryStatsResellerOverride control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxMemoryStatsResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMemoryStatsResellerOverride = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxMemoryStatsResellerOverride"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control197() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center;display:none;"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxMemoryStatsResellerOverride
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxMemoryStatsUserAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxMemoryStatsUserAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxMemoryStatsUserAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxMemoryStatsUserAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control198() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxMemoryStatsUserAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control193(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control194
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control195
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control196
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control197
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control198
        __ctrl.Add(ctrl)
    End Sub
    
    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl.Attributes("PermissionKey") = "MemoryStats"
        Me.__BuildControl__control193(ctrl.Cells)
        Return ctrl
    End Function
    
    '''<summary>
    '''LabelLivePlayerStats control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabelLivePlayerStats() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelLivePlayerStats = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelLivePlayerStats"
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Live Player Stats"))
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control201() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlLabelLivePlayerStats
        parser1.AddParsedSubObject(ctrl1)
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxLivePlayerStatsSubAdminAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxLivePlayerStatsSubAdminAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxLivePlayerStatsSubAdminAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxLivePlayerStatsSubAdminAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxLivePlayerStatsSubAdminAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxLivePlayerStatsResellerAccess control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxLivePlayerStatsResellerAccess() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxLivePlayerStatsResellerAccess = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxLivePlayerStatsResellerAccess"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control203() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "Centered"
        ctrl.Attributes("style") = "text-align:center"
        Dim ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser1 As Global.System.Web.UI.IParserAccessor
        parser1 = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"            "))
        ctrl1 = Me.__BuildControlCheckBoxLivePlayerStatsResellerAccess
        parser1.AddParsedSubObject(ctrl1)
        parser1.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf+"        "))
        Return ctrl
    End Function
    
    '''<summary>
    '''CheckBoxLivePlayerStatsResellerOverride control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCheckBoxLivePlayerStatsResellerOverride() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxLivePlayerStatsResellerOverride = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxLivePlayerStatsResellerOverride"
        Return ctrl
    End Function
    
End Class
End Namespace
