Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBytesReceived() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBytesReceived = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBytesReceived"
        label.EnableViewState = False
        label.Text = "Bytes Received:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBytesReceivedDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBytesReceivedDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBytesReceivedDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthInLastSec() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthInLastSec = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthInLastSec"
        label.EnableViewState = False
        label.Text = "Input Bandwidth (Last Sec):"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthInLastSecDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthInLastSecDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthInLastSecDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthOutLastSec() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthOutLastSec = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthOutLastSec"
        label.EnableViewState = False
        label.Text = "Output Bandwidth (Last Sec)"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthOutLastSecDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthOutLastSecDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthOutLastSecDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthInLastMin() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthInLastMin = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthInLastMin"
        label.EnableViewState = False
        label.Text = "Input Bandwidth (Last Min):"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthInLastMinDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthInLastMinDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthInLastMinDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthOutLastMin() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthOutLastMin = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthOutLastMin"
        label.EnableViewState = False
        label.Text = "Output Bandwidth (Last Min):"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceBwidthOutLastMinDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceBwidthOutLastMinDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceBwidthOutLastMinDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceMessage = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceMessage"
        label.EnableViewState = False
        label.Text = "Send Message:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim messageLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        messageLabel = Me.__BuildControlLabelServiceMessage()
        parser.AddParsedSubObject(messageLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServiceMessage() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxServiceMessage = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxServiceMessage"
        textBox.MaxLength = 255
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonServiceMessage() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim linkButton As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonServiceMessage = linkButton
        linkButton.SkinID = "LinkButton"
        linkButton.ApplyStyleSheetSkin(Me.Page)
        linkButton.ID = "LinkButtonServiceMessage"
        linkButton.Text = "[ Go ]"
        linkButton.ToolTip = "Send a message to the Teamspeak service."
        Return linkButton
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue NoWrap")
        Dim messageTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim messageButton As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        messageTextBox = Me.__BuildControlTextBoxServiceMessage()
        parser.AddParsedSubObject(messageTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        messageButton = Me.__BuildControlLinkButtonServiceMessage()
        parser.AddParsedSubObject(messageButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control286(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control287()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control288()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRServiceMessage() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRServiceMessage = row
        row.ID = "TRServiceMessage"
        Me.__BuildControl__control286(row.Cells)
        Return row
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderService() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderService = placeHolder
        placeHolder.ID = "PlaceHolderService"
        placeHolder.Visible = False
        Dim ownerRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim uptimeDisplay, usersOnlineLabel, usersOnlineDisplay, packetsSentLabel, packetsSentDisplay, bytesSentLabel, bytesSentDisplay, packetsReceivedLabel, packetsReceivedDisplay, bytesReceivedLabel, virtualServerIdLabel, bytesReceivedDisplay, inLastSecLabel, inLastSecDisplay, outLastSecLabel, outLastSecDisplay, inLastMinLabel, inLastMinDisplay, outLastMinLabel, outLastMinDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim messageRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim virtualServerIdDisplay, statusLabel, statusDisplay As Global.TCAdmin.SDK.Web.UI.Label
        Dim startButton, restartButton, stopButton As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim uptimeLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = placeHolder
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3440, 309, True))
        ownerRow = Me.__BuildControlTRServiceOwner()
        parser.AddParsedSubObject(ownerRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        virtualServerIdLabel = Me.__BuildControlLabelVirtualServerId()
        parser.AddParsedSubObject(virtualServerIdLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        virtualServerIdDisplay = Me.__BuildControlLabelVirtualServerIdDisplay()
        parser.AddParsedSubObject(virtualServerIdDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        statusLabel = Me.__BuildControlLabelServiceStatus()
        parser.AddParsedSubObject(statusLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        statusDisplay = Me.__BuildControlLabelServiceStatusDisplay()
        parser.AddParsedSubObject(statusDisplay)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3749, 298, True))
        startButton = Me.__BuildControlLinkButtonStart()
        parser.AddParsedSubObject(startButton)
        restartButton = Me.__BuildControlLinkButtonRestart()
        parser.AddParsedSubObject(restartButton)
        stopButton = Me.__BuildControlLinkButtonStop()
        parser.AddParsedSubObject(stopButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4047, 391, True))
        uptimeLabel = Me.__BuildControlLabelServiceUptime()
        parser.AddParsedSubObject(uptimeLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        uptimeDisplay = Me.__BuildControlLabelServiceUptimeDisplay()
        parser.AddParsedSubObject(uptimeDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        usersOnlineLabel = Me.__BuildControlLabelServiceTotalUsersOnline()
        parser.AddParsedSubObject(usersOnlineLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        usersOnlineDisplay = Me.__BuildControlLabelServiceTotalUsersOnlineDisplay()
        parser.AddParsedSubObject(usersOnlineDisplay)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4438, 391, True))
        packetsSentLabel = Me.__BuildControlLabelServicePacketsSent()
        parser.AddParsedSubObject(packetsSentLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        packetsSentDisplay = Me.__BuildControlLabelServicePacketsSentDisplay()
        parser.AddParsedSubObject(packetsSentDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        bytesSentLabel = Me.__BuildControlLabelServiceBytesSent()
        parser.AddParsedSubObject(bytesSentLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        bytesSentDisplay = Me.__BuildControlLabelServiceBytesSentDisplay()
        parser.AddParsedSubObject(bytesSentDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        packetsReceivedLabel = Me.__BuildControlLabelServicePacketsReceived()
        parser.AddParsedSubObject(packetsReceivedLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        packetsReceivedDisplay = Me.__BuildControlLabelServicePacketsReceivedDisplay()
        parser.AddParsedSubObject(packetsReceivedDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        bytesReceivedLabel = Me.__BuildControlLabelServiceBytesReceived()
        parser.AddParsedSubObject(bytesReceivedLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        bytesReceivedDisplay = Me.__BuildControlLabelServiceBytesReceivedDisplay()
        parser.AddParsedSubObject(bytesReceivedDisplay)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4829, 391, True))
        inLastSecLabel = Me.__BuildControlLabelServiceBwidthInLastSec()
        parser.AddParsedSubObject(inLastSecLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        inLastSecDisplay = Me.__BuildControlLabelServiceBwidthInLastSecDisplay()
        parser.AddParsedSubObject(inLastSecDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        outLastSecLabel = Me.__BuildControlLabelServiceBwidthOutLastSec()
        parser.AddParsedSubObject(outLastSecLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        outLastSecDisplay = Me.__BuildControlLabelServiceBwidthOutLastSecDisplay()
        parser.AddParsedSubObject(outLastSecDisplay)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5220, 391, True))
        inLastMinLabel = Me.__BuildControlLabelServiceBwidthInLastMin()
        parser.AddParsedSubObject(inLastMinLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        inLastMinDisplay = Me.__BuildControlLabelServiceBwidthInLastMinDisplay()
        parser.AddParsedSubObject(inLastMinDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        outLastMinLabel = Me.__BuildControlLabelServiceBwidthOutLastMin()
        parser.AddParsedSubObject(outLastMinLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        outLastMinDisplay = Me.__BuildControlLabelServiceBwidthOutLastMinDisplay()
        parser.AddParsedSubObject(outLastMinDisplay)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            "))
        messageRow = Me.__BuildControlTRServiceMessage()
        parser.AddParsedSubObject(messageRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    "))
        Return placeHolder
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceName = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceName"
        label.EnableViewState = False
        label.Text = "Name:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServiceName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxServiceName = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxServiceName"
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServiceWelcome() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServiceWelcome = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServiceWelcome"
        label.EnableViewState = False
        label.Text = "Welcome Message:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServiceWelcome() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxServiceWelcome = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxServiceWelcome"
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxServicePrivate() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxServicePrivate = checkBox
        checkBox.SkinID = "CheckBox"
        checkBox.ApplyStyleSheetSkin(Me.Page)
        checkBox.ID = "CheckBoxServicePrivate"
        checkBox.Text = "Private"
        Return checkBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim privateCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        privateCheckBox = Me.__BuildControlCheckBoxServicePrivate()
        parser.AddParsedSubObject(privateCheckBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control289(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control290()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control291()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRServicePrivate() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRServicePrivate = row
        row.ID = "TRServicePrivate"
        Me.__BuildControl__control289(row.Cells)
        Return row
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServicePassword() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServicePassword = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelServicePassword"
        label.EnableViewState = False
        label.Text = "Password:"
        Return label
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim passwordLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        passwordLabel = Me.__BuildControlLabelServicePassword()
        parser.AddParsedSubObject(passwordLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxServicePassword() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxServicePassword = textBox
        textBox.SkinID = "TextBox"
        textBox.ApplyStyleSheetSkin(Me.Page)
        textBox.ID = "TextBoxServicePassword"
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        Return textBox
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim passwordTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        passwordTextBox = Me.__BuildControlTextBoxServicePassword()
        parser.AddParsedSubObject(passwordTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control292(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control293()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control294()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRServicePrivatePassword() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRServicePrivatePassword = row
        row.ID = "TRServicePrivatePassword"
        Me.__BuildControl__control292(row.Cells)
        Return row
    End Function
End Class
End Namespace
