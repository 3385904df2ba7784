Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
    Inherits Global.Web.GameHosting.CreateGameVoiceServer1

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim portTextBox As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim automaticPortCheckBox As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        portTextBox = __BuildControlNumericTextBoxVoiceServerPort()
        parser.AddParsedSubObject(portTextBox)
        automaticPortCheckBox = __BuildControlCheckBoxVoiceServerAutomaticPort()
        parser.AddParsedSubObject(automaticPortCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control136(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control137()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control138()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceServerPort() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVoiceServerPort = row
        row.ID = "TRVoiceServerPort"
        __BuildControl__control136(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerSlots() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelVoiceServerSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "Slots:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxVoiceServerSlots() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxVoiceServerSlots = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxVoiceServerSlots"
        ctrl.SelectionOnFocus = Telerik.Web.UI.SelectionOnFocus.SelectAll
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxVoiceServerPrivate() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxVoiceServerPrivate = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxVoiceServerPrivate"
        ctrl.Text = "Private"
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "voiceServerPrivateSlots();")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerStartup() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelVoiceServerStartup = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerStartup"
        ctrl.EnableViewState = False
        ctrl.Text = "Startup:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelVoiceServerStartup()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListVoiceServerStartup() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListVoiceServerStartup = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListVoiceServerStartup"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ServiceStartup"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDown As TCAdmin.SDK.Web.UI.DropDownList
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        dropDown = __BuildControlDropDownListVoiceServerStartup()
        parser.AddParsedSubObject(dropDown)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control139(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control140()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control141()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceServerStartup() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVoiceServerStartup = row
        row.ID = "TRVoiceServerStartup"
        __BuildControl__control139(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerPriority() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelVoiceServerPriority = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerPriority"
        ctrl.EnableViewState = False
        ctrl.Text = "Priority:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelVoiceServerPriority()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListVoiceServerPriority() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListVoiceServerPriority = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListVoiceServerPriority"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ProcessPriorityClass"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim dropDown As TCAdmin.SDK.Web.UI.DropDownList
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        dropDown = __BuildControlDropDownListVoiceServerPriority()
        parser.AddParsedSubObject(dropDown)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control142(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control143()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control144()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceServerPriority() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVoiceServerPriority = row
        row.ID = "TRVoiceServerPriority"
        __BuildControl__control142(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerAffinity() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelVoiceServerAffinity = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerAffinity"
        ctrl.EnableViewState = False
        ctrl.Text = "Affinity:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelVoiceServerAffinity()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlVoiceServerAffinity() As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_serviceaffinity_ascx()
        VoiceServerAffinity = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "VoiceServerAffinity"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim affinity As interface_base_usercontrols_objectselection_serviceaffinity_ascx
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        affinity = __BuildControlVoiceServerAffinity()
        parser.AddParsedSubObject(affinity)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control145(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control146()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control147()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceServerAffinity() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVoiceServerAffinity = row
        row.ID = "TRVoiceServerAffinity"
        __BuildControl__control145(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxVoiceServerBranded() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxVoiceServerBranded = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxVoiceServerBranded"
        ctrl.Text = "Branded"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        checkBox = __BuildControlCheckBoxVoiceServerBranded()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control148(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control149()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control150()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceServerBranded() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVoiceServerBranded = row
        row.ID = "TRVoiceServerBranded"
        __BuildControl__control148(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxStartVoiceServerAfterCreation() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxStartVoiceServerAfterCreation = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxStartVoiceServerAfterCreation"
        ctrl.Text = "Start the voice server after creation"
        ctrl.Checked = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim checkBox As TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        checkBox = __BuildControlCheckBoxStartVoiceServerAfterCreation()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control151(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control152()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control153()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRStartVoiceServer() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRStartVoiceServer = row
        row.ID = "TRStartVoiceServer"
        __BuildControl__control151(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerBillingId() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelVoiceServerBillingId = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerBillingId"
        ctrl.Text = "Billing Id:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelVoiceServerBillingId()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxVoiceServerBillingId() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxVoiceServerBillingId = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxVoiceServerBillingId"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The voice server's id in your billing software."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As TCAdmin.SDK.Web.UI.TextBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        textBox = __BuildControlTextBoxVoiceServerBillingId()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control154(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control155()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control156()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceServerBillingId() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVoiceServerBillingId = row
        row.ID = "TRVoiceServerBillingId"
        __BuildControl__control154(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreateVoiceServerUsing() As TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New TCAdmin.SDK.Web.UI.Label()
        LabelCreateVoiceServerUsing = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCreateVoiceServerUsing"
        ctrl.EnableViewState = False
        ctrl.Text = "Create Using:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelCreateVoiceServerUsing()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonVoiceServerDefaultValues() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonVoiceServerDefaultValues = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonVoiceServerDefaultValues"
        ctrl.AutoPostBack = True
        ctrl.Checked = True
        ctrl.GroupName = "CreateVoiceServerUsing"
        ctrl.Text = "Default values"
        ctrl.Enabled = False
        Return ctrl
    End Function
End Class
End Namespace
