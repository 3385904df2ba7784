Imports Web.GameHosting
Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewCmdLines() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView
            __ctrl = New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewCmdLines = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewCmdLines"
            Dim cmdLineVariablesLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim privateCustomCmdLineLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim privateCustomCmdLineBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim disableParameterSelectionBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim predefCmdLinesLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim cmdLinesGrid As interface_base_usercontrols_grid_grid_ascx
            Dim cmdLineVariablesSelection As interface_gamehosting_usercontrols_objectselection_variables_ascx
            Dim insertCommandLinesLink As Global.TCAdmin.SDK.Web.UI.HyperLink
            Dim defaultCmdLineLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim defaultCmdLineBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim privateCmdLineLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim privateCmdLineBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim defaultCustomCmdLineLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim defaultCustomCmdLineBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3886, 343, True))
            cmdLineVariablesLabel = Me.__BuildControlLabelCmdLineVariables()
            __parser.AddParsedSubObject(cmdLineVariablesLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            cmdLineVariablesSelection = Me.__BuildControlCmdLineVariables()
            __parser.AddParsedSubObject(cmdLineVariablesSelection)
            insertCommandLinesLink = Me.__BuildControlHyperLinkInsertCommandLines()
            __parser.AddParsedSubObject(insertCommandLinesLink)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            defaultCmdLineLabel = Me.__BuildControlLabelDefaultCmdLine()
            __parser.AddParsedSubObject(defaultCmdLineLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            defaultCmdLineBox = Me.__BuildControlTextBoxDefaultCmdLine()
            __parser.AddParsedSubObject(defaultCmdLineBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            privateCmdLineLabel = Me.__BuildControlLabelPrivateCmdLine()
            __parser.AddParsedSubObject(privateCmdLineLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            privateCmdLineBox = Me.__BuildControlTextBoxPrivateCmdLine()
            __parser.AddParsedSubObject(privateCmdLineBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            defaultCustomCmdLineLabel = Me.__BuildControlLabelDefaultCustomCmdLine()
            __parser.AddParsedSubObject(defaultCustomCmdLineLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            defaultCustomCmdLineBox = Me.__BuildControlTextBoxDefaultCustomCmdLine()
            __parser.AddParsedSubObject(defaultCustomCmdLineBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            privateCustomCmdLineLabel = Me.__BuildControlLabelPrivateCustomCmdLine()
            __parser.AddParsedSubObject(privateCustomCmdLineLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            privateCustomCmdLineBox = Me.__BuildControlTextBoxPrivateCustomCmdLine()
            __parser.AddParsedSubObject(privateCustomCmdLineBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            disableParameterSelectionBox = Me.__BuildControlCheckBoxDisableCustomCmdLineParameterSelection()
            __parser.AddParsedSubObject(disableParameterSelectionBox)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4229, 448, True))
            predefCmdLinesLabel = Me.__BuildControlLabelPredefCmdLines()
            __parser.AddParsedSubObject(predefCmdLinesLabel)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4677, 301, True))
            cmdLinesGrid = Me.__BuildControlGridCmdLines()
            __parser.AddParsedSubObject(cmdLinesGrid)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamUpdateEnabled() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSteamUpdateEnabled = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSteamUpdateEnabled"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Steam Update:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonSteamUpdateDisabled() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
            __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonSteamUpdateDisabled = __ctrl
            __ctrl.SkinID = "RadioButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadioButtonSteamUpdateDisabled"
            __ctrl.GroupName = "SteamUpdate"
            __ctrl.Text = "Disabled"
            __ctrl.ToolTip = "Disable the steam update."
            __ctrl.Checked = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonSteamUpdateHldsUpdateTool() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
            __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonSteamUpdateHldsUpdateTool = __ctrl
            __ctrl.SkinID = "RadioButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadioButtonSteamUpdateHldsUpdateTool"
            __ctrl.GroupName = "SteamUpdate"
            __ctrl.Text = "Enabled (hldsupdatetool)"
            __ctrl.ToolTip = "Enable the steam update using hldsupdatetool."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonSteamUpdateSteamCmd() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.RadioButton
            __ctrl = New Global.TCAdmin.SDK.Web.UI.RadioButton()
            Me.RadioButtonSteamUpdateSteamCmd = __ctrl
            __ctrl.SkinID = "RadioButton"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadioButtonSteamUpdateSteamCmd"
            __ctrl.GroupName = "SteamUpdate"
            __ctrl.Text = "Enabled (steamcmd)"
            __ctrl.ToolTip = "Enable the steam update using steamcmd."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamGameType() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSteamGameType = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSteamGameType"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Game Name/App Id:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSteamGameType() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxSteamGameType = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxSteamGameType"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The steam game name (hldsupdatetool) or appid (steamcmd)."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamStoreId() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSteamStoreId = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSteamStoreId"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Store Id (for Steam API):"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxSteamStoreId() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            Me.NumericTextBoxSteamStoreId = __ctrl
            __ctrl.SkinID = "NumericTextBoxMaxInt"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "NumericTextBoxSteamStoreId"
            __ctrl.ToolTip = "The id of this game in the Steam Store. Get the id from the game's URL. For example if the URL to the game is <span style='white-space: nowrap'>http://store.steampowered.com/app/<b>4000</b>/</span> set this value to 4000. Setting this value enables update notifications in the game server's home page. Not all games support this feature."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamExtraOptions() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSteamExtraOptions = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSteamExtraOptions"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Extra Command Line Options:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSteamExtraOptions() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxSteamExtraOptions = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxSteamExtraOptions"
            __ctrl.ToolTip = "Valid options for specific games can be found at <a href='https://developer.valvesoftware.com/wiki/SteamCMD#Supported_Servers' target='_blank'>Valve's SteamCMD documentation</a>."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamAccount() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSteamAccount = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSteamAccount"
            __ctrl.Text = "Steam Account:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSteamAccount() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxSteamAccount = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxSteamAccount"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The steam account used by SteamCmd. Leave blank to use the default steam account."
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelSteamPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelSteamPassword = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelSteamPassword"
            __ctrl.Text = "Steam Password:"
            __ctrl.EnableViewState = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSteamPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxSteamPassword = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxSteamPassword"
            __ctrl.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxSteamValidate() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxSteamValidate = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxSteamValidate"
            __ctrl.Text = "Verify/Validate"
            __ctrl.ToolTip = "Adds -verify_all/validate to the steam update command."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxSteamUpdateAfterCreate() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxSteamUpdateAfterCreate = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxSteamUpdateAfterCreate"
            __ctrl.Text = "Update after created/reinstalled"
            __ctrl.ToolTip = "Executes the steam update after the service is created or reinstalled."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxSteamUpdateAsServiceUser() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxSteamUpdateAsServiceUser = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxSteamUpdateAsServiceUser"
            __ctrl.Text = "Execute as the service's user"
            __ctrl.ToolTip = "Execute the steam update process as the same user that executes the game server."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPageViewSteamSettings() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView
            __ctrl = New Global.Telerik.Web.UI.RadPageView()
            Me.PageViewSteamSettings = __ctrl
            __ctrl.SkinID = "RadPageView"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "PageViewSteamSettings"
            Dim updateEnabledLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim extraOptionsBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim accountLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim accountBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim passwordLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim passwordBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim validateBox, updateAfterCreateBox, asServiceUserBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim disabledButton, hldsUpdateToolButton, steamCmdButton As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim gameTypeLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim gameTypeBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim storeIdLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim storeIdBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim extraOptionsLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4978, 343, True))
            updateEnabledLabel = Me.__BuildControlLabelSteamUpdateEnabled()
            __parser.AddParsedSubObject(updateEnabledLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            disabledButton = Me.__BuildControlRadioButtonSteamUpdateDisabled()
            __parser.AddParsedSubObject(disabledButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            hldsUpdateToolButton = Me.__BuildControlRadioButtonSteamUpdateHldsUpdateTool()
            __parser.AddParsedSubObject(hldsUpdateToolButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            steamCmdButton = Me.__BuildControlRadioButtonSteamUpdateSteamCmd()
            __parser.AddParsedSubObject(steamCmdButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            gameTypeLabel = Me.__BuildControlLabelSteamGameType()
            __parser.AddParsedSubObject(gameTypeLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            gameTypeBox = Me.__BuildControlTextBoxSteamGameType()
            __parser.AddParsedSubObject(gameTypeBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            storeIdLabel = Me.__BuildControlLabelSteamStoreId()
            __parser.AddParsedSubObject(storeIdLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            storeIdBox = Me.__BuildControlNumericTextBoxSteamStoreId()
            __parser.AddParsedSubObject(storeIdBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            extraOptionsLabel = Me.__BuildControlLabelSteamExtraOptions()
            __parser.AddParsedSubObject(extraOptionsLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            extraOptionsBox = Me.__BuildControlTextBoxSteamExtraOptions()
            __parser.AddParsedSubObject(extraOptionsBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            accountLabel = Me.__BuildControlLabelSteamAccount()
            __parser.AddParsedSubObject(accountLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            accountBox = Me.__BuildControlTextBoxSteamAccount()
            __parser.AddParsedSubObject(accountBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            passwordLabel = Me.__BuildControlLabelSteamPassword()
            __parser.AddParsedSubObject(passwordLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            passwordBox = Me.__BuildControlTextBoxSteamPassword()
            __parser.AddParsedSubObject(passwordBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            validateBox = Me.__BuildControlCheckBoxSteamValidate()
            __parser.AddParsedSubObject(validateBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            updateAfterCreateBox = Me.__BuildControlCheckBoxSteamUpdateAfterCreate()
            __parser.AddParsedSubObject(updateAfterCreateBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            asServiceUserBox = Me.__BuildControlCheckBoxSteamUpdateAsServiceUser()
            __parser.AddParsedSubObject(asServiceUserBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxPunkbusterUpdateEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
            Me.CheckBoxPunkbusterUpdateEnabled = __ctrl
            __ctrl.SkinID = "CheckBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "CheckBoxPunkbusterUpdateEnabled"
            __ctrl.Text = "Enable Punkbuster update"
            __ctrl.ToolTip = "Enables the Punkbuster update feature."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelRelativePBPath() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelRelativePBPath = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRelativePBPath"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Relative PB Path:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxRelativePBPath() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxRelativePBPath = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRelativePBPath"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The relative path to the game server's Punkbuster folder."
            __ctrl.Text = "pb"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPBDownloadUrl() As Global.TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
            __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelPBDownloadUrl = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelPBDownloadUrl"
            __ctrl.EnableViewState = False
            __ctrl.Text = "PB Download Url:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxPBDownloadUrl() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As Global.TCAdmin.SDK.Web.UI.TextBox
            __ctrl = New Global.TCAdmin.SDK.Web.UI.TextBox()
            Me.TextBoxPBDownloadUrl = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxPBDownloadUrl"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The url to the game's download page. To find the url for a specific game visit http://www.punkbuster.com."
            Return __ctrl
        End Function

    End Class
End Namespace
