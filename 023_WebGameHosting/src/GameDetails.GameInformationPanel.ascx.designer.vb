Imports Web.GameHosting
Namespace Global.ASP
Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Global.Web.GameHosting.GameDetails

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelExcludeRules() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelExcludeRules = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExcludeRules"
        ctrl.EnableViewState = False
        ctrl.Text = "Hidden Rules:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxExcludeRules() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxExcludeRules = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxExcludeRules"
        ctrl.ToolTip = "A list of comma separated rules that will be hidden in the current activity page."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRConProtocol() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRConProtocol = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRConProtocol"
        ctrl.EnableViewState = False
        ctrl.Text = "RCon Protocol:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListRconProtocol() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListRconProtocol = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListRconProtocol"
        ctrl.AutoPostBack = True
        ctrl.ToolTip = "Select the rcon protocol used to execute console commands.<p>If you select 'ConsoleInput' the game server must have a text console. On Windows, General Settings > Interact with Desktop is required. On Linux, Text Console > Control Console's Input is required. Some games are not compatible with this option.</p>"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxServiceNameFromQuery() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxServiceNameFromQuery = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxServiceNameFromQuery"
        ctrl.Checked = True
        ctrl.AutoPostBack = True
        ctrl.Text = "Get service name from hostname"
        ctrl.ToolTip = "Enable if you want to save the hostname so it can be displayed as the 'Name' column. Query monitoring must be enabled. Enabling this option will disable manual editing."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
        Dim ctrl As interface_base_usercontrols_recordinformation_ascx = New interface_base_usercontrols_recordinformation_ascx()
        RecordInformation1 = CType(ctrl, Global.Web.Base.RecordInformation)
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "RecordInformation1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelGameContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelGameContainer = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelGameContainer"
        Dim gameIdLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim shortNameValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim operatingSystemLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim operatingSystemDropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim minSlotsLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim minSlotsTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim maxSlotsLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim maxSlotsTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim defaultSlotsLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim defaultSlotsTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim showInCreateListCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim gameIdDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim isVoiceServerCheckBox, isGameTemplateCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim createSymlinkRow As System.Web.UI.HtmlControls.HtmlTableRow
        Dim excludeFromLoadBalancingCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim queryAndRconLabel, queryProtocolLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim queryProtocolDropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim configFileParserPlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim privateServerVariableLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim privateServerVariableTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim v1GameIdLabel, privateServerVariableValueLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim privateServerVariableValueTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim excludeRulesLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim excludeRulesTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim rconProtocolLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim rconProtocolDropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim serviceNameFromQueryCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim recordInformationControl As interface_base_usercontrols_recordinformation_ascx
        Dim v1GameIdTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim gameNameLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim nameTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim nameValidator As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim shortNameLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim shortNameTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1528, 343, True))
        gameIdLabel = __BuildControlLabelGameId()
        parser.AddParsedSubObject(gameIdLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        gameIdDisplayLabel = __BuildControlLabelGameIdDisplay()
        parser.AddParsedSubObject(gameIdDisplayLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        v1GameIdLabel = __BuildControlLabelV1GameId()
        parser.AddParsedSubObject(v1GameIdLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        v1GameIdTextBox = __BuildControlTextBoxV1GameId()
        parser.AddParsedSubObject(v1GameIdTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        gameNameLabel = __BuildControlLabelGameName()
        parser.AddParsedSubObject(gameNameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        nameTextBox = __BuildControlTextBoxName()
        parser.AddParsedSubObject(nameTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""Validator"">"))
        nameValidator = __BuildControlRequiredFieldValidatorName()
        parser.AddParsedSubObject(nameValidator)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        shortNameLabel = __BuildControlLabelShortName()
        parser.AddParsedSubObject(shortNameLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        shortNameTextBox = __BuildControlTextBoxShortName()
        parser.AddParsedSubObject(shortNameTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            <div class=""Validator"">"))
        shortNameValidator = __BuildControlRequiredFieldValidatorShortName()
        parser.AddParsedSubObject(shortNameValidator)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        operatingSystemLabel = __BuildControlLabelOperatingSystem()
        parser.AddParsedSubObject(operatingSystemLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        operatingSystemDropDown = __BuildControlDropDownOperatingSystem()
        parser.AddParsedSubObject(operatingSystemDropDown)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        minSlotsLabel = __BuildControlLabelMinSlots()
        parser.AddParsedSubObject(minSlotsLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        minSlotsTextBox = __BuildControlNumericTextBoxMinSlots()
        parser.AddParsedSubObject(minSlotsTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        maxSlotsLabel = __BuildControlLabelMaxSlots()
        parser.AddParsedSubObject(maxSlotsLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        maxSlotsTextBox = __BuildControlNumericTextBoxMaxSlots()
        parser.AddParsedSubObject(maxSlotsTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        defaultSlotsLabel = __BuildControlLabelDefaultSlots()
        parser.AddParsedSubObject(defaultSlotsLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        defaultSlotsTextBox = __BuildControlNumericTextBoxDefaultSlots()
        parser.AddParsedSubObject(defaultSlotsTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        showInCreateListCheckBox = __BuildControlCheckBoxShowInCreateList()
        parser.AddParsedSubObject(showInCreateListCheckBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        isVoiceServerCheckBox = __BuildControlCheckBoxIsVoiceServer()
        parser.AddParsedSubObject(isVoiceServerCheckBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        isGameTemplateCheckBox = __BuildControlCheckBoxIsGameTemplate()
        parser.AddParsedSubObject(isGameTemplateCheckBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        createSymlinkRow = __BuildControlTRCreateSymlink()
        parser.AddParsedSubObject(createSymlinkRow)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        excludeFromLoadBalancingCheckBox = __BuildControlCheckBoxExcludeFromLoadBalancing()
        parser.AddParsedSubObject(excludeFromLoadBalancingCheckBox)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1871, 328, True))
        queryAndRconLabel = __BuildControlLabelQueryAndRcon()
        parser.AddParsedSubObject(queryAndRconLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2199, 319, True))
        queryProtocolLabel = __BuildControlLabelQueryProtocol()
        parser.AddParsedSubObject(queryProtocolLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        queryProtocolDropDown = __BuildControlDropDownListQueryProtocol()
        parser.AddParsedSubObject(queryProtocolDropDown)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))
        configFileParserPlaceHolder = __BuildControlPlaceHolderConfigFileParser()
        parser.AddParsedSubObject(configFileParserPlaceHolder)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        privateServerVariableLabel = __BuildControlLabelPrivateServerVariable()
        parser.AddParsedSubObject(privateServerVariableLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        privateServerVariableTextBox = __BuildControlTextBoxPrivateServerVariable()
        parser.AddParsedSubObject(privateServerVariableTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        privateServerVariableValueLabel = __BuildControlLabelPrivateServerVariableValue()
        parser.AddParsedSubObject(privateServerVariableValueLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        privateServerVariableValueTextBox = __BuildControlTextBoxPrivateServerVariableValue()
        parser.AddParsedSubObject(privateServerVariableValueTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        excludeRulesLabel = __BuildControlLabelExcludeRules()
        parser.AddParsedSubObject(excludeRulesLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        excludeRulesTextBox = __BuildControlTextBoxExcludeRules()
        parser.AddParsedSubObject(excludeRulesTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        rconProtocolLabel = __BuildControlLabelRConProtocol()
        parser.AddParsedSubObject(rconProtocolLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        rconProtocolDropDown = __BuildControlDropDownListRconProtocol()
        parser.AddParsedSubObject(rconProtocolDropDown)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        serviceNameFromQueryCheckBox = __BuildControlCheckBoxServiceNameFromQuery()
        parser.AddParsedSubObject(serviceNameFromQueryCheckBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        recordInformationControl = __BuildControlRecordInformation1()
        parser.AddParsedSubObject(recordInformationControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewGameInformation() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        PageViewGameInformation = ctrl
        ctrl.SkinID = "RadPageView"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PageViewGameInformation"
        Dim gameContainerPanel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        gameContainerPanel = __BuildControlPanelGameContainer()
        parser.AddParsedSubObject(gameContainerPanel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRelativeExecutable() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRelativeExecutable = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRelativeExecutable"
        ctrl.EnableViewState = False
        ctrl.Text = "Relative Executable:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim relativeExecutableLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        relativeExecutableLabel = __BuildControlLabelRelativeExecutable()
        parser.AddParsedSubObject(relativeExecutableLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRelativeExecutable() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxRelativeExecutable = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxRelativeExecutable"
        ctrl.MaxLength = 255
        ctrl.ToolTip = "The relative path to the game's executable file. For example bin\game.exe."
        ctrl.Text = "game.exe"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim relativeExecutableTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        relativeExecutableTextBox = __BuildControlTextBoxRelativeExecutable()
        parser.AddParsedSubObject(relativeExecutableTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control28(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control29()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control30()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRRelativeExecutable() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        TRRelativeExecutable = row
        row.ID = "TRRelativeExecutable"
        __BuildControl__control28(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRelativeWorkingDir() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRelativeWorkingDir = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRelativeWorkingDir"
        ctrl.EnableViewState = False
        ctrl.Text = "Relative Working Dir:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim relativeWorkingDirLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        relativeWorkingDirLabel = __BuildControlLabelRelativeWorkingDir()
        parser.AddParsedSubObject(relativeWorkingDirLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRelativeWorkingDir() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxRelativeWorkingDir = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxRelativeWorkingDir"
        ctrl.MaxLength = 255
        ctrl.ToolTip = "The relative path to the game's working directory. This is usually the folder where the game's executable is located. Leave blank to set the game root as the working directory. For example bin."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim relativeWorkingDirTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        relativeWorkingDirTextBox = __BuildControlTextBoxRelativeWorkingDir()
        parser.AddParsedSubObject(relativeWorkingDirTextBox)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal cells As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control32()
        cells.Add(nameCell)
        Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control33()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRRelativeWorkingDir() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
        TRRelativeWorkingDir = row
        row.ID = "TRRelativeWorkingDir"
        __BuildControl__control31(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRelativeSubAdminFiles() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRelativeSubAdminFiles = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRelativeSubAdminFiles"
        ctrl.EnableViewState = False
        ctrl.Text = "Relative Sub Admin Files:"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRelativeSubAdminFiles() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxRelativeSubAdminFiles = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxRelativeSubAdminFiles"
        ctrl.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
        ctrl.MaxLength = 255
        ctrl.ToolTip = "The relative path to the folder that the sub administrators are given access to read and write files. Leave blank to give access to the game root. For example maps."
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelRelativeResellerFiles() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRelativeResellerFiles = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRelativeResellerFiles"
        ctrl.EnableViewState = False
        ctrl.Text = "Relative Reseller Files:"
        Return ctrl
    End Function
End Class
End Namespace
