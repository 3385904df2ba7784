Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
    Inherits Global.Web.GameHosting.CreateGameVoiceServer1

    '''<summary>
    '''__BuildControlDropDownListVoiceServerLocation Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListVoiceServerLocation() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList
        Me.DropDownListVoiceServerLocation = ctrl
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListVoiceServerLocation"
        ctrl.DataValueField = "DatacenterId"
        ctrl.DataTextField = "Location"
        ctrl.AutoPostBack = true
        __BuildControlDropDownListVoiceServerLocation = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control120 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = Me.__BuildControlDropDownListVoiceServerLocation
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __BuildControl__control120 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control118 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control118(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control119
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control120
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlTRVoiceServerLocation Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRVoiceServerLocation() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRVoiceServerLocation = ctrl
        ctrl.ID = "TRVoiceServerLocation"
        ctrl.Visible = false
        Me.__BuildControl__control118(ctrl.Cells)
        __BuildControlTRVoiceServerLocation = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelTeamSpeakVersion Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelTeamSpeakVersion() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelTeamSpeakVersion = ctrl
        ctrl.SkinID = "Label"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelTeamSpeakVersion"
        ctrl.EnableViewState = false
        ctrl.Text = "Version:"
        __BuildControlLabelTeamSpeakVersion = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control122 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldName"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = Me.__BuildControlLabelTeamSpeakVersion
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __BuildControl__control122 = ctrl
    End Function

    '''<summary>
    '''__BuildControlDropDownListTeamSpeakVersion Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListTeamSpeakVersion() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList
        Me.DropDownListTeamSpeakVersion = ctrl
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListTeamSpeakVersion"
        __BuildControlDropDownListTeamSpeakVersion = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control123 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = Me.__BuildControlDropDownListTeamSpeakVersion
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __BuildControl__control123 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control121 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control121(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control122
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control123
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlTRTeamSpeakVersion Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRTeamSpeakVersion() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRTeamSpeakVersion = ctrl
        ctrl.ID = "TRTeamSpeakVersion"
        ctrl.Visible = false
        Me.__BuildControl__control121(ctrl.Cells)
        __BuildControlTRTeamSpeakVersion = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelVoiceServerDedicatedServer Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelVoiceServerDedicatedServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelVoiceServerDedicatedServer = ctrl
        ctrl.SkinID = "Label"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerDedicatedServer"
        ctrl.EnableViewState = false
        ctrl.Text = "Server:"
        __BuildControlLabelVoiceServerDedicatedServer = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control125 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldName"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = Me.__BuildControlLabelVoiceServerDedicatedServer
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __BuildControl__control125 = ctrl
    End Function

    '''<summary>
    '''__BuildControlServersVoiceServerDedicatedServer Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlServersVoiceServerDedicatedServer() As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        ctrl = New Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        Me.ServersVoiceServerDedicatedServer = ctrl
        Call ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "ServersVoiceServerDedicatedServer"
        ctrl.AutoPostBack = true
        ctrl.AutoDataBind = false
        __BuildControlServersVoiceServerDedicatedServer = ctrl
    End Function

    '''<summary>
    '''__BuildControlTeamSpeakServerDedicatedServer Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTeamSpeakServerDedicatedServer() As Global.ASP.interface_gamehosting_usercontrols_objectselection_teamspeakserver_ascx
        Dim ctrl As Global.ASP.interface_gamehosting_usercontrols_objectselection_teamspeakserver_ascx
        ctrl = New Global.ASP.interface_gamehosting_usercontrols_objectselection_teamspeakserver_ascx
        Me.TeamSpeakServerDedicatedServer = ctrl
        Call ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "TeamSpeakServerDedicatedServer"
        ctrl.AutoPostBack = true
        ctrl.Visible = false
        __BuildControlTeamSpeakServerDedicatedServer = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelVoiceServerLimits Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelVoiceServerLimits() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelVoiceServerLimits = ctrl
        ctrl.SkinID = "Label"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerLimits"
        __BuildControlLabelVoiceServerLimits = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control126 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl As Global.ASP.interface_base_usercontrols_objectselection_servers_ascx
        __ctrl = Me.__BuildControlServersVoiceServerDedicatedServer
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim __ctrl1 As Global.ASP.interface_gamehosting_usercontrols_objectselection_teamspeakserver_ascx
        __ctrl1 = Me.__BuildControlTeamSpeakServerDedicatedServer
        parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl2 = Me.__BuildControlLabelVoiceServerLimits
        parser.AddParsedSubObject(__ctrl2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        __BuildControl__control126 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control124 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control124(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control125
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control126
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlTRVoiceServerDedicatedServer Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRVoiceServerDedicatedServer() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRVoiceServerDedicatedServer = ctrl
        ctrl.ID = "TRVoiceServerDedicatedServer"
        ctrl.Visible = false
        Me.__BuildControl__control124(ctrl.Cells)
        __BuildControlTRVoiceServerDedicatedServer = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelVoiceServer Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelVoiceServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelVoiceServer = ctrl
        ctrl.SkinID = "Label"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServer"
        ctrl.EnableViewState = false
        ctrl.Text = "Voice Server:"
        __BuildControlLabelVoiceServer = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control128 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldName"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = Me.__BuildControlLabelVoiceServer
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __BuildControl__control128 = ctrl
    End Function

    '''<summary>
    '''__BuildControlDropDownListVoiceServers Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListVoiceServers() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList
        Me.DropDownListVoiceServers = ctrl
        ctrl.SkinID = "DropDownList"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListVoiceServers"
        ctrl.AutoPostBack = true
        ctrl.DataTextField = "Name"
        ctrl.DataValueField = "GameId"
        __BuildControlDropDownListVoiceServers = ctrl
    End Function

    '''<summary>
    '''__BuildControlCheckBoxShowHiddenVoiceServers Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxShowHiddenVoiceServers() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxShowHiddenVoiceServers = ctrl
        ctrl.SkinID = "CheckBox"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxShowHiddenVoiceServers"
        ctrl.Text = "Show hidden"
        ctrl.ToolTip = "Show voice servers that have 'Show in create list' unchecked."
        ctrl.Visible = false
        ctrl.AutoPostBack = true
        __BuildControlCheckBoxShowHiddenVoiceServers = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control129 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = Me.__BuildControlDropDownListVoiceServers
        parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl1 = Me.__BuildControlCheckBoxShowHiddenVoiceServers
        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __BuildControl__control129 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control127 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control127(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control128
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control129
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlTRVoiceServerTypes Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRVoiceServerTypes() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRVoiceServerTypes = ctrl
        ctrl.ID = "TRVoiceServerTypes"
        Me.__BuildControl__control127(ctrl.Cells)
        __BuildControlTRVoiceServerTypes = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control131 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldName"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __BuildControl__control131 = ctrl
    End Function

    '''<summary>
    '''__BuildControlHyperLinkVoiceLicenseAgreement Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHyperLinkVoiceLicenseAgreement() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        ctrl = New Global.TCAdmin.SDK.Web.UI.HyperLink
        Me.HyperLinkVoiceLicenseAgreement = ctrl
        ctrl.SkinID = "Hyperlink"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "Software License Agreement"
        ctrl.ID = "HyperLinkVoiceLicenseAgreement"
        ctrl.NavigateUrl = "#"
        __BuildControlHyperLinkVoiceLicenseAgreement = ctrl
    End Function

    '''<summary>
    '''__BuildControlCheckBoxVoiceLicenseAgreement Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxVoiceLicenseAgreement() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxVoiceLicenseAgreement = ctrl
        ctrl.SkinID = "CheckBox"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.Text = "I agree"
        ctrl.ID = "CheckBoxVoiceLicenseAgreement"
        __BuildControlCheckBoxVoiceLicenseAgreement = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control132 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink
        __ctrl = Me.__BuildControlHyperLinkVoiceLicenseAgreement
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl1 = Me.__BuildControlCheckBoxVoiceLicenseAgreement
        parser.AddParsedSubObject(__ctrl1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __BuildControl__control132 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control130 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control130(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control131
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control132
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlTRVoiceLicenseAgreement Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRVoiceLicenseAgreement() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRVoiceLicenseAgreement = ctrl
        ctrl.ID = "TRVoiceLicenseAgreement"
        ctrl.Visible = false
        Me.__BuildControl__control130(ctrl.Cells)
        __BuildControlTRVoiceLicenseAgreement = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelVoiceServerIp Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelVoiceServerIp() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelVoiceServerIp = ctrl
        ctrl.SkinID = "Label"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerIp"
        ctrl.EnableViewState = false
        ctrl.Text = "Ip Address:"
        __BuildControlLabelVoiceServerIp = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control134 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldName"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = Me.__BuildControlLabelVoiceServerIp
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __BuildControl__control134 = ctrl
    End Function

    '''<summary>
    '''__BuildControlDropDownListVoiceServerIps Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListVoiceServerIps() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList
        Me.DropDownListVoiceServerIps = ctrl
        ctrl.SkinID = "DropDownList"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListVoiceServerIps"
        ctrl.DataTextField = "IpAddress"
        ctrl.DataValueField = "IpAddress"
        __BuildControlDropDownListVoiceServerIps = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control135 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control135() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldValue"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl = Me.__BuildControlDropDownListVoiceServerIps
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __BuildControl__control135 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control133 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control133(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = Me.__BuildControl__control134
        __ctrl.Add(ctrl)
        ctrl = Me.__BuildControl__control135
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlTRVoiceServerIp Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRVoiceServerIp() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.TRVoiceServerIp = ctrl
        ctrl.ID = "TRVoiceServerIp"
        Me.__BuildControl__control133(ctrl.Cells)
        __BuildControlTRVoiceServerIp = ctrl
    End Function

    '''<summary>
    '''__BuildControlLabelVoiceServerPort Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelVoiceServerPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label
        ctrl = New Global.TCAdmin.SDK.Web.UI.Label
        Me.LabelVoiceServerPort = ctrl
        ctrl.SkinID = "Label"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerPort"
        ctrl.EnableViewState = false
        ctrl.Text = "Port:"
        __BuildControlLabelVoiceServerPort = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control137 Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes("class") = "FieldName"
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = Me.__BuildControlLabelVoiceServerPort
        parser.AddParsedSubObject(__ctrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        __BuildControl__control137 = ctrl
    End Function

    '''<summary>
    '''__BuildControlNumericTextBoxVoiceServerPort Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxVoiceServerPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Me.NumericTextBoxVoiceServerPort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxVoiceServerPort"
        ctrl.Enabled = false
        __BuildControlNumericTextBoxVoiceServerPort = ctrl
    End Function

    '''<summary>
    '''__BuildControlCheckBoxVoiceServerAutomaticPort Method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxVoiceServerAutomaticPort() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox
        Me.CheckBoxVoiceServerAutomaticPort = ctrl
        ctrl.SkinID = "CheckBox"
        Call ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxVoiceServerAutomaticPort"
        ctrl.Text = "Automatic"
        ctrl.Checked = true
        ctrl.Attributes("onclick") = "voiceServerAutomaticPort();"
        __BuildControlCheckBoxVoiceServerAutomaticPort = ctrl
    End Function

End Class
End Namespace
