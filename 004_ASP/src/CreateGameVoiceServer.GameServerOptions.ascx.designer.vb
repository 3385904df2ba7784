Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
    Inherits Global.Web.GameHosting.CreateGameVoiceServer1

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlHyperLinkGameLicenseAgreement() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkGameLicenseAgreement = __ctrl
        __ctrl.SkinID = "Hyperlink"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Software License Agreement"
        __ctrl.ID = "HyperLinkGameLicenseAgreement"
        __ctrl.NavigateUrl = "#"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameLicenseAgreement() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxGameLicenseAgreement = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "I agree"
        __ctrl.ID = "CheckBoxGameLicenseAgreement"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim hyperLink As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        hyperLink = Me.__BuildControlHyperLinkGameLicenseAgreement()
        __parser.AddParsedSubObject(hyperLink)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        checkBox = Me.__BuildControlCheckBoxGameLicenseAgreement()
        __parser.AddParsedSubObject(checkBox)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control85(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control86()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control87()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameLicenseAgreement() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRGameLicenseAgreement = __ctrl
        __ctrl.ID = "TRGameLicenseAgreement"
        __ctrl.Visible = False
        Me.__BuildControl__control85(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerIp() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameServerIp = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameServerIp"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Ip Address:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = Me.__BuildControlLabelGameServerIp()
        __parser.AddParsedSubObject(label)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListGameServerIps() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListGameServerIps = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListGameServerIps"
        __ctrl.DataTextField = "IpAddress"
        __ctrl.DataValueField = "IpAddress"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDownList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        dropDownList = Me.__BuildControlDropDownListGameServerIps()
        __parser.AddParsedSubObject(dropDownList)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control88(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control89()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control90()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerIp() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRGameServerIp = __ctrl
        __ctrl.ID = "TRGameServerIp"
        __ctrl.Visible = False
        Me.__BuildControl__control88(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameServerPort = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameServerPort"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Port:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = Me.__BuildControlLabelGameServerPort()
        __parser.AddParsedSubObject(label)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxGameServerPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxGameServerPort = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxGameServerPort"
        __ctrl.SelectionOnFocus = Global.Telerik.Web.UI.SelectionOnFocus.SelectAll
        __ctrl.Enabled = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameServerAutomaticPort() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxGameServerAutomaticPort = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxGameServerAutomaticPort"
        __ctrl.Text = "Automatic"
        __ctrl.Checked = True
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "GameServerAutomaticPort();")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        textBox = Me.__BuildControlNumericTextBoxGameServerPort()
        __parser.AddParsedSubObject(textBox)
        checkBox = Me.__BuildControlCheckBoxGameServerAutomaticPort()
        __parser.AddParsedSubObject(checkBox)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control91(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control92()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control93()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerPort() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRGameServerPort = __ctrl
        __ctrl.ID = "TRGameServerPort"
        __ctrl.Visible = False
        Me.__BuildControl__control91(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameServerSlots = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameServerSlots"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Slots:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxGameServerSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxGameServerSlots = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxGameServerSlots"
        __ctrl.SelectionOnFocus = Global.Telerik.Web.UI.SelectionOnFocus.SelectAll
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameServerPrivate() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxGameServerPrivate = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxGameServerPrivate"
        __ctrl.Text = "Private"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "gameServerPrivateSlots();")
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerStartup() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameServerStartup = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameServerStartup"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Startup:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = Me.__BuildControlLabelGameServerStartup()
        __parser.AddParsedSubObject(label)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListGameServerStartup() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListGameServerStartup = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListGameServerStartup"
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ServiceStartup"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDownList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        dropDownList = Me.__BuildControlDropDownListGameServerStartup()
        __parser.AddParsedSubObject(dropDownList)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control94(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control95()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control96()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerStartup() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRGameServerStartup = __ctrl
        __ctrl.ID = "TRGameServerStartup"
        __ctrl.Visible = False
        Me.__BuildControl__control94(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerPriority() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameServerPriority = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameServerPriority"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Priority:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = Me.__BuildControlLabelGameServerPriority()
        __parser.AddParsedSubObject(label)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListGameServerPriority() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListGameServerPriority = __ctrl
        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListGameServerPriority"
        __ctrl.EnumAssembly = "TCAdmin.SDK"
        __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ProcessPriorityClass"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control99() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDownList As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        dropDownList = Me.__BuildControlDropDownListGameServerPriority()
        __parser.AddParsedSubObject(dropDownList)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control97(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control98()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control99()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerPriority() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRGameServerPriority = __ctrl
        __ctrl.ID = "TRGameServerPriority"
        __ctrl.Visible = False
        Me.__BuildControl__control97(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelGameServerAffinity() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameServerAffinity = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameServerAffinity"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Affinity:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        label = Me.__BuildControlLabelGameServerAffinity()
        __parser.AddParsedSubObject(label)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGameServerAffinity() As Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx = New Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx()
        Me.GameServerAffinity = CType(__ctrl, Global.Web.Base.ServiceAffinity)
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GameServerAffinity"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim affinity As Global.ASP.interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        affinity = Me.__BuildControlGameServerAffinity()
        __parser.AddParsedSubObject(affinity)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control100(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control101()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control102()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRGameServerAffinity() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRGameServerAffinity = __ctrl
        __ctrl.ID = "TRGameServerAffinity"
        __ctrl.Visible = False
        Me.__BuildControl__control100(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxGameServerBranded() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxGameServerBranded = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxGameServerBranded"
        __ctrl.Text = "Branded"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        checkBox = Me.__BuildControlCheckBoxGameServerBranded()
        __parser.AddParsedSubObject(checkBox)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Return __ctrl
    End Function
End Class
End Namespace
