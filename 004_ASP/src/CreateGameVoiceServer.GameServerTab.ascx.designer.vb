Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_creategamevoiceserver_ascx
    Inherits Global.Web.GameHosting.CreateGameVoiceServer1

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control103(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control104

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control105

        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRGameServerBranded() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRGameServerBranded = __ctrl

        __ctrl.ID = "TRGameServerBranded"
        __ctrl.Visible = False

        Me.__BuildControl__control103(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxStartGameServerAfterCreation() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxStartGameServerAfterCreation = __ctrl

        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxStartGameServerAfterCreation"
        __ctrl.Text = "Start the game server after creation"
        __ctrl.Checked = True

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGameServerBillingId() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelGameServerBillingId = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelGameServerBillingId"
        __ctrl.Text = "Billing Id:"
        __ctrl.EnableViewState = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1 = Me.__BuildControlLabelGameServerBillingId

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxGameServerBillingId() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox

        __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox

        Me.TextBoxGameServerBillingId = __ctrl

        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxGameServerBillingId"
        __ctrl.MaxLength = 25
        __ctrl.ToolTip = "The game server's id in your billing software."

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.TextBox
        __ctrl1 = Me.__BuildControlTextBoxGameServerBillingId

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control106(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control107

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control108

        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRGameServerBillingId() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRGameServerBillingId = __ctrl

        __ctrl.ID = "TRGameServerBillingId"

        Me.__BuildControl__control106(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCreateGameServerUsing() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelCreateGameServerUsing = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCreateGameServerUsing"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Create Using:"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1 = Me.__BuildControlLabelCreateGameServerUsing

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonGameServerDefaultValues() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton

        __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonGameServerDefaultValues = __ctrl

        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonGameServerDefaultValues"
        __ctrl.AutoPostBack = True
        __ctrl.Checked = True
        __ctrl.GroupName = "CreateGameServerUsing"
        __ctrl.Text = "Default values"
        __ctrl.Enabled = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonGameServerConfigEditor() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton

        __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonGameServerConfigEditor = __ctrl

        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonGameServerConfigEditor"
        __ctrl.AutoPostBack = True
        __ctrl.GroupName = "CreateGameServerUsing"
        __ctrl.Text = "Configuration editor"
        __ctrl.Enabled = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.RadioButton
        __ctrl1 = Me.__BuildControlRadioButtonGameServerDefaultValues

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.RadioButton
        __ctrl2 = Me.__BuildControlRadioButtonGameServerConfigEditor

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control109(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control110

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control111

        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRCreateGameServerUsing() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRCreateGameServerUsing = __ctrl

        __ctrl.ID = "TRCreateGameServerUsing"

        Me.__BuildControl__control109(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderCreateGameServerSettings() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder

        __ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder

        Me.PlaceHolderCreateGameServerSettings = __ctrl

        __ctrl.ID = "PlaceHolderCreateGameServerSettings"
        __ctrl.EnableViewState = False

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderGameServerDetails() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder

        __ctrl = New Global.TCAdmin.SDK.Web.UI.PlaceHolder

        Me.PlaceHolderGameServerDetails = __ctrl

        __ctrl.ID = "PlaceHolderGameServerDetails"
        __ctrl.Visible = False

        Dim __ctrl1 As Global.System.Web.UI.Control
        __ctrl1 = Me.__BuildControlTRGameServerLocation

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))

        Dim __ctrl2 As Global.System.Web.UI.Control
        __ctrl2 = Me.__BuildControlLabelGameServer

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))

        Dim __ctrl3 As Global.System.Web.UI.Control
        __ctrl3 = Me.__BuildControlDropDownListGameServers

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.Control
        __ctrl4 = Me.__BuildControlCheckBoxShowHiddenGameServers

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))

        Dim __ctrl5 As Global.System.Web.UI.Control
        __ctrl5 = Me.__BuildControlTRGameLicenseAgreement

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.Control
        __ctrl6 = Me.__BuildControlTRGameServerIp

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.Control
        __ctrl7 = Me.__BuildControlTRGameServerPort

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))

        Dim __ctrl8 As Global.System.Web.UI.Control
        __ctrl8 = Me.__BuildControlLabelGameServerSlots

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))

        Dim __ctrl9 As Global.System.Web.UI.Control
        __ctrl9 = Me.__BuildControlNumericTextBoxGameServerSlots

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.Control
        __ctrl10 = Me.__BuildControlCheckBoxGameServerPrivate

        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))

        Dim __ctrl11 As Global.System.Web.UI.Control
        __ctrl11 = Me.__BuildControlTRGameServerStartup

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.Control
        __ctrl12 = Me.__BuildControlTRGameServerPriority

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.Control
        __ctrl13 = Me.__BuildControlTRGameServerAffinity

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.Control
        __ctrl14 = Me.__BuildControlTRGameServerBranded

        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))

        Dim __ctrl15 As Global.System.Web.UI.Control
        __ctrl15 = Me.__BuildControlCheckBoxStartGameServerAfterCreation

        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))

        Dim __ctrl16 As Global.System.Web.UI.Control
        __ctrl16 = Me.__BuildControlTRGameServerBillingId

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As Global.System.Web.UI.Control
        __ctrl17 = Me.__BuildControlTRCreateGameServerUsing

        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.System.Web.UI.Control
        __ctrl18 = Me.__BuildControlPlaceHolderCreateGameServerSettings

        __parser.AddParsedSubObject(__ctrl18)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelCreateGameServer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Panel

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Panel

        Me.PanelCreateGameServer = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelCreateGameServer"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(941, 282, True))

        Dim __ctrl2 As Global.System.Web.UI.Control
        __ctrl2 = Me.__BuildControlTRGameServerPackage

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Dim __ctrl3 As Global.System.Web.UI.Control
        __ctrl3 = Me.__BuildControlTRGameServerDedicatedServer

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))

        Dim __ctrl4 As Global.System.Web.UI.Control
        __ctrl4 = Me.__BuildControlPlaceHolderGameServerDetails

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                </tbody>" & vbCrLf & "            </table>" & vbCrLf & "        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewCreateGameServer() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.PageViewCreateGameServer = __ctrl

        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewCreateGameServer"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Panel
        __ctrl1 = Me.__BuildControlPanelCreateGameServer

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerPackage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelVoiceServerPackage = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVoiceServerPackage"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Package:"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1 = Me.__BuildControlLabelVoiceServerPackage

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListVoiceServerPackage() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList

        __ctrl = New Global.TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListVoiceServerPackage = __ctrl

        __ctrl.SkinID = "DropDownList"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DropDownListVoiceServerPackage"
        __ctrl.DataValueField = "UserPackageId"
        __ctrl.DataTextField = "PackageName"
        __ctrl.AutoPostBack = True
        __ctrl.ToolTip = "Select the package where the voice server will be created."

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerPackageSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelVoiceServerPackageSlots = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVoiceServerPackageSlots"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.DropDownList
        __ctrl1 = Me.__BuildControlDropDownListVoiceServerPackage

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl2 = Me.__BuildControlLabelVoiceServerPackageSlots

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control112(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control113

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control114

        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceServerPackage() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRVoiceServerPackage = __ctrl

        __ctrl.ID = "TRVoiceServerPackage"
        __ctrl.Visible = False

        Me.__BuildControl__control112(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonCreateTeamSpeakServer() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton

        __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonCreateTeamSpeakServer = __ctrl

        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonCreateTeamSpeakServer"
        __ctrl.AutoPostBack = True
        __ctrl.GroupName = "VoiceServerType"
        __ctrl.Text = "Teamspeak service"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonCreateOtherVoiceServer() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton

        __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonCreateOtherVoiceServer = __ctrl

        __ctrl.SkinID = "RadioButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadioButtonCreateOtherVoiceServer"
        __ctrl.AutoPostBack = True
        __ctrl.GroupName = "VoiceServerType"
        __ctrl.Text = "Other voice server"
        __ctrl.Checked = True

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.RadioButton
        __ctrl1 = Me.__BuildControlRadioButtonCreateTeamSpeakServer

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.RadioButton
        __ctrl2 = Me.__BuildControlRadioButtonCreateOtherVoiceServer

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control115(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control116

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control117

        __ctrl.Add(__ctrl2)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceTypeOptions() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRVoiceTypeOptions = __ctrl

        __ctrl.ID = "TRVoiceTypeOptions"

        Me.__BuildControl__control115(__ctrl.Cells)

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceServerLocation() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label

        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label

        Me.LabelVoiceServerLocation = __ctrl

        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelVoiceServerLocation"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Location:"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))

        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl1 = Me.__BuildControlLabelVoiceServerLocation

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))

        Return __ctrl

    End Function

End Class
End Namespace
