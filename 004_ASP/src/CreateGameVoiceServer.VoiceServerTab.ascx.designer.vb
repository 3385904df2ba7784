Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
    Inherits Global.Web.GameHosting.CreateGameVoiceServer1

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonVoiceServerConfigEditor() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonVoiceServerConfigEditor = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonVoiceServerConfigEditor"
        ctrl.AutoPostBack = True
        ctrl.GroupName = "CreateVoiceServerUsing"
        ctrl.Text = "Configuration editor"
        ctrl.Enabled = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim defaultValuesButton As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim configEditorButton As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        defaultValuesButton = __BuildControlRadioButtonVoiceServerDefaultValues()
        parser.AddParsedSubObject(defaultValuesButton)
        configEditorButton = __BuildControlRadioButtonVoiceServerConfigEditor()
        parser.AddParsedSubObject(configEditorButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control157(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control158()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control159()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceCreateUsing() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRVoiceCreateUsing = row
        row.ID = "TRVoiceCreateUsing"
        __BuildControl__control157(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCreateVoiceServerSettings() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderCreateVoiceServerSettings = ctrl
        ctrl.ID = "PlaceHolderCreateVoiceServerSettings"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceCodecs() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServiceCodecs = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServiceCodecs"
        ctrl.EnableViewState = False
        ctrl.Text = "Codecs:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName Top")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelServiceCodecs()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCodecs() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderCodecs = ctrl
        ctrl.ID = "PlaceHolderCodecs"
        ctrl.FlagColumns = 2
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim placeHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        placeHolder = __BuildControlPlaceHolderCodecs()
        parser.AddParsedSubObject(placeHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control160(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control161()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control162()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRCodecs() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRCodecs = row
        row.ID = "TRCodecs"
        row.Visible = False
        __BuildControl__control160(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerUploadQuota() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelVoiceServerUploadQuota = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerUploadQuota"
        ctrl.EnableViewState = False
        ctrl.Text = "Upload Quota:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelVoiceServerUploadQuota()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxVoiceServerUploadQuota() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxVoiceServerUploadQuota = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxVoiceServerUploadQuota"
        ctrl.MaxLength = 255
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        textBox = __BuildControlTextBoxVoiceServerUploadQuota()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control163(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control164()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control165()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRUploadQuota() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRUploadQuota = row
        row.ID = "TRUploadQuota"
        __BuildControl__control163(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerDownloadQuota() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelVoiceServerDownloadQuota = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceServerDownloadQuota"
        ctrl.EnableViewState = False
        ctrl.Text = "Download Quota:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        label = __BuildControlLabelVoiceServerDownloadQuota()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxVoiceServerDownloadQuota() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxVoiceServerDownloadQuota = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxVoiceServerDownloadQuota"
        ctrl.MaxLength = 255
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        textBox = __BuildControlTextBoxVoiceServerDownloadQuota()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control166(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControl__control167()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControl__control168()
        __ctrl.Add(valueCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRDownloadQuota() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRDownloadQuota = row
        row.ID = "TRDownloadQuota"
        __BuildControl__control166(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderVoiceServerDetails() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderVoiceServerDetails = ctrl
        ctrl.ID = "PlaceHolderVoiceServerDetails"
        ctrl.Visible = False
        Dim typesRow As HtmlTableRow = __BuildControlTRVoiceServerTypes()
        Dim affinityRow, brandedRow, startRow, billingIdRow, createUsingRow As HtmlTableRow
        Dim settingsPlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim codecsRow, uploadQuotaRow, downloadQuotaRow, licenseRow, ipRow, portRow As HtmlTableRow
        Dim slotsLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim slotsTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim privateCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim startupRow, priorityRow As HtmlTableRow
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(typesRow)
        licenseRow = __BuildControlTRVoiceLicenseAgreement()
        parser.AddParsedSubObject(licenseRow)
        ipRow = __BuildControlTRVoiceServerIp()
        parser.AddParsedSubObject(ipRow)
        portRow = __BuildControlTRVoiceServerPort()
        parser.AddParsedSubObject(portRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))
        slotsLabel = __BuildControlLabelVoiceServerSlots()
        parser.AddParsedSubObject(slotsLabel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
        slotsTextBox = __BuildControlNumericTextBoxVoiceServerSlots()
        parser.AddParsedSubObject(slotsTextBox)
        privateCheckBox = __BuildControlCheckBoxVoiceServerPrivate()
        parser.AddParsedSubObject(privateCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
        startupRow = __BuildControlTRVoiceServerStartup()
        parser.AddParsedSubObject(startupRow)
        priorityRow = __BuildControlTRVoiceServerPriority()
        parser.AddParsedSubObject(priorityRow)
        affinityRow = __BuildControlTRVoiceServerAffinity()
        parser.AddParsedSubObject(affinityRow)
        brandedRow = __BuildControlTRVoiceServerBranded()
        parser.AddParsedSubObject(brandedRow)
        startRow = __BuildControlTRStartVoiceServer()
        parser.AddParsedSubObject(startRow)
        billingIdRow = __BuildControlTRVoiceServerBillingId()
        parser.AddParsedSubObject(billingIdRow)
        createUsingRow = __BuildControlTRVoiceCreateUsing()
        parser.AddParsedSubObject(createUsingRow)
        settingsPlaceHolder = __BuildControlPlaceHolderCreateVoiceServerSettings()
        parser.AddParsedSubObject(settingsPlaceHolder)
        codecsRow = __BuildControlTRCodecs()
        parser.AddParsedSubObject(codecsRow)
        uploadQuotaRow = __BuildControlTRUploadQuota()
        parser.AddParsedSubObject(uploadQuotaRow)
        downloadQuotaRow = __BuildControlTRDownloadQuota()
        parser.AddParsedSubObject(downloadQuotaRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelCreateVoiceServer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelCreateVoiceServer = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelCreateVoiceServer"
        Dim packageRow, typeOptionsRow, locationRow, teamSpeakVersionRow, dedicatedServerRow As HtmlTableRow
        Dim detailsPlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1223, 282, True))
        packageRow = __BuildControlTRVoiceServerPackage()
        parser.AddParsedSubObject(packageRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        typeOptionsRow = __BuildControlTRVoiceTypeOptions()
        parser.AddParsedSubObject(typeOptionsRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        locationRow = __BuildControlTRVoiceServerLocation()
        parser.AddParsedSubObject(locationRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        teamSpeakVersionRow = __BuildControlTRTeamSpeakVersion()
        parser.AddParsedSubObject(teamSpeakVersionRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        dedicatedServerRow = __BuildControlTRVoiceServerDedicatedServer()
        parser.AddParsedSubObject(dedicatedServerRow)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        detailsPlaceHolder = __BuildControlPlaceHolderVoiceServerDetails()
        parser.AddParsedSubObject(detailsPlaceHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </tbody>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewCreateVoiceServer() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        PageViewCreateVoiceServer = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewCreateVoiceServer"
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        panel = __BuildControlPanelCreateVoiceServer()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelScheduleCreation() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelScheduleCreation = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelScheduleCreation"
        ctrl.EnableViewState = False
        ctrl.Text = "Create:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonCreateNow() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonCreateNow = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonCreateNow"
        ctrl.Checked = True
        ctrl.GroupName = "CreateSchedule"
        ctrl.Text = "Now"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonCreateTime() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonCreateTime = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonCreateTime"
        ctrl.GroupName = "CreateSchedule"
        ctrl.Text = "At the specified time"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreateTime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCreateTime = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCreateTime"
        ctrl.EnableViewState = False
        ctrl.Text = "Creation Time:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeCreationTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeCreationTime = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "DateTimeCreationTime"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelScheduleDeletion() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelScheduleDeletion = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelScheduleDeletion"
        ctrl.EnableViewState = False
        ctrl.Text = "Automatic Deletion:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDontDelete() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonDontDelete = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonDontDelete"
        ctrl.Checked = True
        ctrl.GroupName = "DeleteSchedule"
        ctrl.Text = "Don't delete"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonDeleteTime() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonDeleteTime = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonDeleteTime"
        ctrl.GroupName = "DeleteSchedule"
        ctrl.Text = "At the specified time"
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDeleteTime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDeleteTime = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDeleteTime"
        ctrl.EnableViewState = False
        ctrl.Text = "Deletion Time:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeDeletionTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim ctrl As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeDeletionTime = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "DateTimeDeletionTime"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        Return cell
    End Function
End Class
End Namespace
