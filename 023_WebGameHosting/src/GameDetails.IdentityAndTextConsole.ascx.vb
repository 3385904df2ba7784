' Builds part of the game-details control's page tree: the update-settings, file manager, feature
' permissions, identity and text console tab views, plus the web console output options. Each
' builder function creates one control, stores it in its field, applies the theme skin, then sets
' its ID and fixed properties and returns it. Container builders call their child builders and
' alternate them with literal HTML through IParserAccessor, so children render inside table rows
' in exactly the order of those calls. The fields filled here are how the rest of the class
' reaches these controls.
Imports Web.GameHosting
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace Global.ASP
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        ''' <summary>
        ''' Builds the update-after-create check box shown in the last row of the update settings
        ''' view; DebuggerNonUserCode makes the debugger step over this builder.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxPBUpdateAfterCreate() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            ' The field is set before any property is set, so it refers to this exact instance
            ' that the parent later adds to its tree.
            CheckBoxPBUpdateAfterCreate = ctrl
            ctrl.SkinID = "CheckBox"
            ' The skin is applied before ID, Text and ToolTip are assigned, so those explicit
            ' values override anything the "CheckBox" skin sets.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxPBUpdateAfterCreate"
            ctrl.Text = "Update after created/reinstalled"
            ctrl.ToolTip = "Executes the Punkbuster update after the service is created or reinstalled."
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the update settings tab by chaining five child builders into a two-column table.
        ''' Each child goes between literals that close the previous cell or row and open the next
        ''' one, so reordering or dropping a child call without moving its surrounding literals
        ''' breaks the table markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewPunkbusterSettings() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PageViewPunkbusterSettings = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewPunkbusterSettings"
            Dim updateEnabledCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim relativePathLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim relativePathTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim downloadUrlLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim downloadUrlTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim updateAfterCreateCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            ' Children are added through IParserAccessor, which keeps them in the order added;
            ' that order is the render order.
            Dim parser As IParserAccessor = ctrl
            ' The markup before the first check box comes from the page's resource block, read by
            ' offset and length rather than held as an inline string. The last literal below
            ' closes a table, so that table's opening markup must come from this literal.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5321, 423, True))
            updateEnabledCheckBox = __BuildControlCheckBoxPunkbusterUpdateEnabled()
            parser.AddParsedSubObject(updateEnabledCheckBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            relativePathLabel = __BuildControlLabelRelativePBPath()
            parser.AddParsedSubObject(relativePathLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            relativePathTextBox = __BuildControlTextBoxRelativePBPath()
            parser.AddParsedSubObject(relativePathTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            downloadUrlLabel = __BuildControlLabelPBDownloadUrl()
            parser.AddParsedSubObject(downloadUrlLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            downloadUrlTextBox = __BuildControlTextBoxPBDownloadUrl()
            parser.AddParsedSubObject(downloadUrlTextBox)
            ' This row leaves the FieldName cell empty, so the second check box lines up under the
            ' value column with no label.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            updateAfterCreateCheckBox = __BuildControlCheckBoxPBUpdateAfterCreate()
            parser.AddParsedSubObject(updateAfterCreateCheckBox)
            ' Closes the last row, adds a full-width spacer row and ends the table.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the file manager settings user control that PageViewFileManager wraps.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFileManagerSettings1() As interface_base_usercontrols_filemanager_filemanagersettings_ascx
            Dim ctrl As New interface_base_usercontrols_filemanager_filemanagersettings_ascx()
            FileManagerSettings1 = ctrl
            ' A user control made with New is not set up by the page on its own;
            ' InitializeAsUserControl ties it to this page before it is added to the tree.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "FileManagerSettings1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Wraps the file manager settings control in a page view, with whitespace literals on
        ''' either side of it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewFileManager() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PageViewFileManager = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewFileManager"
            Dim settingsControl As interface_base_usercontrols_filemanager_filemanagersettings_ascx
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            settingsControl = __BuildControlFileManagerSettings1()
            parser.AddParsedSubObject(settingsControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the game permissions user control; like the file manager settings, it must be
        ''' initialized against the page before use.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlGamePermissions1() As interface_gamehosting_usercontrols_gamepermissions_ascx
            Dim ctrl As New interface_gamehosting_usercontrols_gamepermissions_ascx()
            GamePermissions1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GamePermissions1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the feature permissions page view, holding only the game permissions control
        ''' between whitespace literals.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewFeaturePermissions() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PageViewFeaturePermissions = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewFeaturePermissions"
            Dim permissionsControl As interface_gamehosting_usercontrols_gamepermissions_ascx
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            permissionsControl = __BuildControlGamePermissions1()
            parser.AddParsedSubObject(permissionsControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Run As:" caption label that heads the identity table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelRunAs() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelRunAs = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelRunAs"
            ' View state is off because the text is set again each time the builder runs, so
            ' nothing needs to round-trip.
            ctrl.EnableViewState = False
            ctrl.Text = "Run As:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Run As drop-down whose choice decides which identity applies to the service
        ''' process.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListRunAs() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListRunAs = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListRunAs"
            ' A postback on each change lets server code react to the chosen value, such as
            ' showing the specific-user rows.
            ctrl.AutoPostBack = True
            ' The enum is named by two plain strings, so renaming or moving that type is not
            ' checked when this code is built.
            ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
            ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.RunAs"
            ctrl.ToolTip = "Select the Windows user that will be used to run the process.<br/><b>LocalSystem</b> has full permissions on the server and can be a security risk.<br/><b>TCAGame</b> is a guest with permissions limited to the game server directory.<br/><b>Specific User</b> lets you run the process as a Windows or Linux account that you have preconfigured. The user is created if it does not exist.<br/><b>User per Service</b> creates a user for each service.<br/><br/><span style=""color:#FF0000;"">*Some game servers might not be able to run if the user is not an administrator or Local System.</span>"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "User:" label for the specific-user row; its static text needs no view state.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSpecificUser() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelSpecificUser = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelSpecificUser"
            ctrl.EnableViewState = False
            ctrl.Text = "User:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the user name box for the specific-user row, limited to 255 characters.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSpecificUser() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSpecificUser = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxSpecificUser"
            ctrl.MaxLength = 255
            ctrl.ToolTip = "Type the user and password that will be used to execute the process. The user should exist on all servers where this game is installed and have the correct permissions."
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Password:" label for the specific-user row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSpecificUserPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelSpecificUserPassword = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelSpecificUserPassword"
            ctrl.EnableViewState = False
            ctrl.Text = "Password:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the password box for the specific-user row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSpecificUserPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxSpecificUserPassword = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxSpecificUserPassword"
            ctrl.MaxLength = 255
            ' In Password mode the box does not write its value back into the rendered page, so a
            ' postback, such as one from the Run As drop-down, leaves it empty and the password
            ' must be entered again.
            ctrl.TextMode = TextBoxMode.Password
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the placeholder holding the user and password rows, so the two rows can be shown
        ''' or hidden together as one unit.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderRunAsSpecificUser() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderRunAsSpecificUser = ctrl
            ctrl.ID = "PlaceHolderRunAsSpecificUser"
            ' Starts hidden; a hidden placeholder renders none of its rows, so the user and
            ' password boxes are absent from the page until something sets Visible to True.
            ctrl.Visible = False
            Dim userLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim userTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim passwordLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim passwordTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            ' The placeholder adds no tags of its own, so the literals supply full tr and td
            ' markup and these rows join the surrounding table as if written in it directly.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
            userLabel = __BuildControlLabelSpecificUser()
            parser.AddParsedSubObject(userLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            userTextBox = __BuildControlTextBoxSpecificUser()
            parser.AddParsedSubObject(userTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
            passwordLabel = __BuildControlLabelSpecificUserPassword()
            parser.AddParsedSubObject(passwordLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
            passwordTextBox = __BuildControlTextBoxSpecificUserPassword()
            parser.AddParsedSubObject(passwordTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the identity panel: the Run As row, then the optional specific-user rows, then a
        ''' spacer row that closes the table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPanelIdentity() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelIdentity = ctrl
            ' No SkinID is set before the skin is applied, unlike the sibling builders, so only a
            ' default skin for the panel type can apply.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelIdentity"
            Dim runAsLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim runAsDropDown As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim specificUserHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
            Dim parser As IParserAccessor = ctrl
            ' As in the update view, the opening markup before the Run As label comes from the
            ' resource block by offset and length; the closing table tag is in the last literal of
            ' this method.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5744, 375, True))
            runAsLabel = __BuildControlLabelRunAs()
            parser.AddParsedSubObject(runAsLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))
            runAsDropDown = __BuildControlDropDownListRunAs()
            parser.AddParsedSubObject(runAsDropDown)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))
            ' The placeholder sits between the Run As row and the spacer row, so when it is shown
            ' its two rows appear directly under the drop-down.
            specificUserHolder = __BuildControlPlaceHolderRunAsSpecificUser()
            parser.AddParsedSubObject(specificUserHolder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Wraps the identity panel in its page view, with whitespace literals around it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewIdentity() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PageViewIdentity = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewIdentity"
            Dim identityPanel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            identityPanel = __BuildControlPanelIdentity()
            parser.AddParsedSubObject(identityPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the check box that gives the service manager control of the console's input.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxControlConsoleInput() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxControlConsoleInput = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxControlConsoleInput"
            ctrl.Text = "Control console's input"
            ctrl.ToolTip = "Enable to have the service manager control the console's input. This is required on Linux if you specify stop commands. Some games are not compatible with this option."
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the check box that gives the service manager control of the console's output.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxControlConsoleOutput() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxControlConsoleOutput = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxControlConsoleOutput"
            ctrl.Text = "Control console's output"
            ctrl.ToolTip = "Enable to have the service manager control the console's output. This is useful if the game does not have console logging. It allows you to view the console output using the log viewer. Some games are not compatible with this option."
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the label for the stop commands box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelStopCommands() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelStopCommands = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelStopCommands"
            ctrl.EnableViewState = False
            ctrl.Text = "Stop Console Commands:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the box for stop console commands.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxStopCommands() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxStopCommands = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxStopCommands"
            ctrl.MaxLength = 255
            ' MultiLine mode renders a text area, so several commands can be entered one per line.
            ctrl.TextMode = TextBoxMode.MultiLine
            ctrl.ToolTip = "Enter one or more console commands to execute when the service is stopped. On Windows, General Settings > Interact with Desktop is required. On Linux, 'Control Console's Input' is required. Some games are not compatible with this option.<p>Use the TCAWAIT:number to wait the specified amount of milliseconds. For example TCAWAIT:5000 will wait 5 seconds before executing the next command.</p>"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Wait for Exit:" label for the row of the wait box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelStopCommandsWaitSeconds() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelStopCommandsWaitSeconds = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelStopCommandsWaitSeconds"
            ctrl.EnableViewState = False
            ctrl.Text = "Wait for Exit:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the numeric box holding the number of seconds to wait for the process to exit
        ''' after the stop commands.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxStopCommandsWaitSeconds() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxStopCommandsWaitSeconds = ctrl
            ' The "NumericTextBoxUInt" skin is applied first; only ID and ToolTip are set after
            ' it, so any other settings this box has come from that skin.
            ctrl.SkinID = "NumericTextBoxUInt"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxStopCommandsWaitSeconds"
            ctrl.ToolTip = "The number of seconds to wait for the process to exit after the stop commands have been executed. If it takes longer the process will be killed."
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the text console tab: input and output check boxes, then the stop commands row
        ''' and the wait row. The stop commands label cell uses "FieldName Top", unlike the other
        ''' rows, because its value cell holds a multi-line box taller than one line.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPageViewTextConsole() As Global.Telerik.Web.UI.RadPageView
            Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
            PageViewTextConsole = ctrl
            ctrl.SkinID = "RadPageView"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PageViewTextConsole"
            Dim inputCheckBox, outputCheckBox As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim stopCommandsLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim stopCommandsTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim waitSecondsLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim waitSecondsTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim parser As IParserAccessor = ctrl
            ' The table's opening markup again comes from the resource block by offset and length;
            ' the final literal below closes that table.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6119, 423, True))
            inputCheckBox = __BuildControlCheckBoxControlConsoleInput()
            parser.AddParsedSubObject(inputCheckBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            outputCheckBox = __BuildControlCheckBoxControlConsoleOutput()
            parser.AddParsedSubObject(outputCheckBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName Top"">" & vbCrLf & "                            "))
            stopCommandsLabel = __BuildControlLabelStopCommands()
            parser.AddParsedSubObject(stopCommandsLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            stopCommandsTextBox = __BuildControlTextBoxStopCommands()
            parser.AddParsedSubObject(stopCommandsTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            waitSecondsLabel = __BuildControlLabelStopCommandsWaitSeconds()
            parser.AddParsedSubObject(waitSecondsLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            waitSecondsTextBox = __BuildControlNumericTextBoxStopCommandsWaitSeconds()
            parser.AddParsedSubObject(waitSecondsTextBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the check box that turns on the web console.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxEnableWebConsole() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxEnableWebConsole = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxEnableWebConsole"
            ctrl.Text = "Enable web console"
            ctrl.ToolTip = "The web console simulates the game server's console and allows the user to manage it remotely."
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the caption label for the choice of web console output source; its static text
        ''' needs no view state.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelConsoleOutputSource() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelConsoleOutputSource = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.EnableViewState = False
            ctrl.ID = "LabelConsoleOutputSource"
            ctrl.Text = "Web Console Output Source:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the log file radio button, one of the two choices for the web console output
        ''' source.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonConsoleOutputLogFile() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonConsoleOutputLogFile = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonConsoleOutputLogFile"
            ctrl.Text = "Log file"
            ' Both output source radio buttons share this group name, so the browser allows only
            ' one of them to be checked at a time.
            ctrl.GroupName = "ConsoleOutputSource"
            ctrl.ToolTip = "If the game server writes the console to a log file specify the relative path."
            ' Log file is the preselected choice; the console output button is built unchecked, so
            ' on a fresh build exactly one of the pair is checked.
            ctrl.Checked = True
            ' Each change of choice posts back, so server code can react to which source is
            ' chosen.
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the console output radio button, the other half of the ConsoleOutputSource group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadioButtonConsoleOutputConsole() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonConsoleOutputConsole = ctrl
            ctrl.SkinID = "RadioButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "RadioButtonConsoleOutputConsole"
            ctrl.Text = "Console output"
            ctrl.GroupName = "ConsoleOutputSource"
            ctrl.ToolTip = "Use the saved console output. Text Console > Control Console's Output is required. Some games are not compatible with this option."
            ctrl.AutoPostBack = True
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the "Log File:" label shown in the cell built by __BuildControl__control38.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelConsoleOutputLogFile() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelConsoleOutputLogFile = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.EnableViewState = False
            ctrl.ID = "LabelConsoleOutputLogFile"
            ctrl.Text = "Log File:"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds an HTML td with class FieldName that holds the log file label, set off by
        ''' whitespace literals. No field is assigned, so the caller's returned reference is the
        ''' only way to reach this cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ' HtmlTableCell has no CssClass property, so the class goes on as a raw attribute
            ' through IAttributeAccessor and is written out as class="FieldName".
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim logFileLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            logFileLabel = __BuildControlLabelConsoleOutputLogFile()
            parser.AddParsedSubObject(logFileLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            Return ctrl
        End Function
    End Class
End Namespace
