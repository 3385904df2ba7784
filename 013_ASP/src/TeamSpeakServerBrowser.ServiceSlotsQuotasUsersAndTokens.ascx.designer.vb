Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceSlots() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelServiceSlots = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceSlots"
        label.EnableViewState = False
        label.Text = "Slots:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServiceSlotsNameCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        label = __BuildControlLabelServiceSlots()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxServiceSlots() As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim textBox As New TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxServiceSlots = textBox
        textBox.SkinID = "NumericTextBoxUInt"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "NumericTextBoxServiceSlots"
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServiceSlotsValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As TCAdmin.SDK.Web.UI.NumericTextBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        textBox = __BuildControlNumericTextBoxServiceSlots()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlServiceSlotsCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControlServiceSlotsNameCell()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControlServiceSlotsValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRServiceSlots() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRServiceSlots = row
        row.ID = "TRServiceSlots"
        __BuildControlServiceSlotsCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceType() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelServiceType = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceType"
        label.EnableViewState = False
        label.Text = "Type:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServiceTypeClanItem() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        item.Text = "Clan Server"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlServiceTypePublicItem() As System.Web.UI.WebControls.ListItem
        Dim item As New System.Web.UI.WebControls.ListItem()
        item.Value = "0"
        item.Text = "Public Server"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlServiceTypeItems(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim clanItem As System.Web.UI.WebControls.ListItem = __BuildControlServiceTypeClanItem()
        __ctrl.Add(clanItem)
        Dim publicItem As System.Web.UI.WebControls.ListItem = __BuildControlServiceTypePublicItem()
        __ctrl.Add(publicItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListServiceType() As TCAdmin.SDK.Web.UI.DropDownList
        Dim dropDown As New TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListServiceType = dropDown
        dropDown.SkinID = "DropDownList"
        dropDown.ApplyStyleSheetSkin(Me.Page)
        dropDown.ID = "DropDownListServiceType"
        __BuildControlServiceTypeItems(dropDown.Items)
        Return dropDown
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelWebPostPostUrl() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelWebPostPostUrl = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelWebPostPostUrl"
        label.EnableViewState = False
        label.Text = "WebPost Post Url:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxWebPostPostUrl() As TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxWebPostPostUrl = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxWebPostPostUrl"
        textBox.MaxLength = 255
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelWebPostLinkUrl() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelWebPostLinkUrl = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelWebPostLinkUrl"
        label.EnableViewState = False
        label.Text = "WebPost Link Url:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxWebPostLinkUrl() As TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxWebPostLinkUrl = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxWebPostLinkUrl"
        textBox.MaxLength = 255
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceCodecs() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelServiceCodecs = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceCodecs"
        label.EnableViewState = False
        label.Text = "Codecs:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCodecs() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderCodecs = placeHolder
        placeHolder.ID = "PlaceHolderCodecs"
        placeHolder.FlagColumns = 2
        Return placeHolder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderTS2ServiceInfo() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderTS2ServiceInfo = placeHolder
        placeHolder.ID = "PlaceHolderTS2ServiceInfo"
        Dim labelType As TCAdmin.SDK.Web.UI.Label
        Dim dropDownType As TCAdmin.SDK.Web.UI.DropDownList
        Dim labelPostUrl As TCAdmin.SDK.Web.UI.Label
        Dim textBoxPostUrl As TCAdmin.SDK.Web.UI.TextBox
        Dim labelLinkUrl As TCAdmin.SDK.Web.UI.Label
        Dim textBoxLinkUrl As TCAdmin.SDK.Web.UI.TextBox
        Dim labelCodecs As TCAdmin.SDK.Web.UI.Label
        Dim placeHolderCodecsControl As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        labelType = __BuildControlLabelServiceType()
        parser.AddParsedSubObject(labelType)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        dropDownType = __BuildControlDropDownListServiceType()
        parser.AddParsedSubObject(dropDownType)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        labelPostUrl = __BuildControlLabelWebPostPostUrl()
        parser.AddParsedSubObject(labelPostUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        textBoxPostUrl = __BuildControlTextBoxWebPostPostUrl()
        parser.AddParsedSubObject(textBoxPostUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName"">" & vbCrLf & "                                        "))
        labelLinkUrl = __BuildControlLabelWebPostLinkUrl()
        parser.AddParsedSubObject(labelLinkUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        textBoxLinkUrl = __BuildControlTextBoxWebPostLinkUrl()
        parser.AddParsedSubObject(textBoxLinkUrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""FieldName Top"">" & vbCrLf & "                                        "))
        labelCodecs = __BuildControlLabelServiceCodecs()
        parser.AddParsedSubObject(labelCodecs)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""FieldValue"">" & vbCrLf & "                                        "))
        placeHolderCodecsControl = __BuildControlPlaceHolderCodecs()
        parser.AddParsedSubObject(placeHolderCodecsControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            "))
        Return placeHolder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelUploadQuota() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelUploadQuota = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelUploadQuota"
        label.EnableViewState = False
        label.Text = "Upload Quota:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUploadQuotaNameCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        label = __BuildControlLabelUploadQuota()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxUploadQuota() As TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxUploadQuota = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxUploadQuota"
        textBox.MaxLength = 255
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUploadQuotaValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As TCAdmin.SDK.Web.UI.TextBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        textBox = __BuildControlTextBoxUploadQuota()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlUploadQuotaCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControlUploadQuotaNameCell()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControlUploadQuotaValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRUploadQuota() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRUploadQuota = row
        row.ID = "TRUploadQuota"
        __BuildControlUploadQuotaCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelDownloadQuota() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelDownloadQuota = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelDownloadQuota"
        label.EnableViewState = False
        label.Text = "Download Quota:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDownloadQuotaNameCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        label = __BuildControlLabelDownloadQuota()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDownloadQuota() As TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
        TextBoxDownloadQuota = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxDownloadQuota"
        textBox.MaxLength = 255
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDownloadQuotaValueCell() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As TCAdmin.SDK.Web.UI.TextBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        textBox = __BuildControlTextBoxDownloadQuota()
        parser.AddParsedSubObject(textBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlDownloadQuotaCells(ByVal __ctrl As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = __BuildControlDownloadQuotaNameCell()
        __ctrl.Add(nameCell)
        Dim valueCell As HtmlTableCell = __BuildControlDownloadQuotaValueCell()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRDownloadQuota() As HtmlTableRow
        Dim row As New HtmlTableRow()
        TRDownloadQuota = row
        row.ID = "TRDownloadQuota"
        __BuildControlDownloadQuotaCells(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderTS3ServiceInfo() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderTS3ServiceInfo = placeHolder
        placeHolder.ID = "PlaceHolderTS3ServiceInfo"
        Dim uploadRow As HtmlTableRow = __BuildControlTRUploadQuota()
        Dim downloadRow As HtmlTableRow
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(uploadRow)
        downloadRow = __BuildControlTRDownloadQuota()
        parser.AddParsedSubObject(downloadRow)
        Return placeHolder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderServiceSettings() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderServiceSettings = placeHolder
        placeHolder.ID = "PlaceHolderServiceSettings"
        placeHolder.Visible = False
        Dim labelName As TCAdmin.SDK.Web.UI.Label
        Dim textBoxName As TCAdmin.SDK.Web.UI.TextBox
        Dim labelWelcome As TCAdmin.SDK.Web.UI.Label
        Dim textBoxWelcome As TCAdmin.SDK.Web.UI.TextBox
        Dim rowPrivate, rowPrivatePassword, rowSlots As HtmlTableRow
        Dim placeHolderTS2, placeHolderTS3 As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5611, 407, True))
        labelName = __BuildControlLabelServiceName()
        parser.AddParsedSubObject(labelName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        textBoxName = __BuildControlTextBoxServiceName()
        parser.AddParsedSubObject(textBoxName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName Top"">" & vbCrLf & "                                    "))
        labelWelcome = __BuildControlLabelServiceWelcome()
        parser.AddParsedSubObject(labelWelcome)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        textBoxWelcome = __BuildControlTextBoxServiceWelcome()
        parser.AddParsedSubObject(textBoxWelcome)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            "))
        rowPrivate = __BuildControlTRServicePrivate()
        parser.AddParsedSubObject(rowPrivate)
        rowPrivatePassword = __BuildControlTRServicePrivatePassword()
        parser.AddParsedSubObject(rowPrivatePassword)
        rowSlots = __BuildControlTRServiceSlots()
        parser.AddParsedSubObject(rowSlots)
        placeHolderTS2 = __BuildControlPlaceHolderTS2ServiceInfo()
        parser.AddParsedSubObject(placeHolderTS2)
        placeHolderTS3 = __BuildControlPlaceHolderTS3ServiceInfo()
        parser.AddParsedSubObject(placeHolderTS3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return placeHolder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridServiceUsers() As interface_base_usercontrols_grid_grid_ascx
        Dim grid As New interface_base_usercontrols_grid_grid_ascx()
        GridServiceUsers = grid
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridServiceUsers"
        grid.CanAddNew = False
        grid.EnableCache = False
        grid.EnableExport = False
        grid.EnableFiltering = False
        grid.EnableGridSettings = False
        grid.ShowFooter = True
        grid.ShowHeader = True
        grid.EnableRefresh = False
        grid.EnableSorting = False
        grid.AlwaysShowMessage = False
        grid.EnableMaxHeight = True
        grid.EnableAutoResize = True
        grid.EnableGrouping = False
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderUsers() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderUsers = placeHolder
        placeHolder.ID = "PlaceHolderUsers"
        placeHolder.Visible = False
        Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridServiceUsers()
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(grid)
        Return placeHolder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridServiceTokens() As interface_base_usercontrols_grid_grid_ascx
        Dim grid As New interface_base_usercontrols_grid_grid_ascx()
        GridServiceTokens = grid
        grid.InitializeAsUserControl(Me.Page)
        grid.ID = "GridServiceTokens"
        grid.CanAddNew = False
        grid.EnableCache = False
        grid.EnableExport = False
        grid.EnableFiltering = False
        grid.EnableGridSettings = False
        grid.ShowFooter = True
        grid.ShowHeader = True
        grid.EnableRefresh = False
        grid.EnableSorting = False
        grid.AlwaysShowMessage = False
        grid.EnableMaxHeight = True
        grid.EnableAutoResize = True
        grid.EnableGrouping = False
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderTokens() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderTokens = placeHolder
        placeHolder.ID = "PlaceHolderTokens"
        placeHolder.Visible = False
        Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridServiceTokens()
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(grid)
        Return placeHolder
    End Function

End Class
End Namespace
