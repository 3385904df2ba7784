Imports Web.GameHosting
Namespace Global.ASP
Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Global.Web.GameHosting.GameDetails

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelBrandedTextRegularExpression() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelBrandedTextRegularExpression = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelBrandedTextRegularExpression"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Brand Regular Exp:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxBrandedTextRegularExpression() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxBrandedTextRegularExpression = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxBrandedTextRegularExpression"
        __ctrl.MaxLength = 255
        __ctrl.ToolTip = "Enter a regular expression used to check if the hostname has the specified branding. If no regular expression is specified a text search will be used."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxBrandedTextRegularExpressionCaseInsensitive() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxBrandedTextRegularExpressionCaseInsensitive = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxBrandedTextRegularExpressionCaseInsensitive"
        __ctrl.Text = "Regular expression is case insensitive"
        __ctrl.ToolTip = "Enable if you want the regular expression to be case insensitive."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStopDelay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelStopDelay = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStopDelay"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Stop Delay:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxStopDelay() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxStopDelay = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxStopDelay"
        __ctrl.EmptyMessage = "2"
        __ctrl.ToolTip = "The number of seconds TCAdmin will wait after stopping a game server. Sometimes the server needs time to release the port and resources. 2 seconds or more is recommended."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelScheduledTasksLimit() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelScheduledTasksLimit = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelScheduledTasksLimit"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Scheduled Tasks Limit:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxScheduledTasksLimit() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxScheduledTasksLimit = __ctrl
        __ctrl.SkinID = "NumericTextBoxUInt"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxScheduledTasksLimit"
        __ctrl.EmptyMessage = "0"
        __ctrl.ToolTip = "Specify the number or scheduled tasks that are allowed. Set to 0 to have no limit. Enable task types in the Feature Permissions tab."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxForceConfigEditorCreation() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxForceConfigEditorCreation = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxForceConfigEditorCreation"
        __ctrl.Text = "Force creating with config editor"
        __ctrl.ToolTip = "Disables default values and uses the config editor when creating and reinstalling."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxCollapseModGroups() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxCollapseModGroups = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxCollapseModGroups"
        __ctrl.Text = "Collapse mod groups"
        __ctrl.ToolTip = "Mod groups are collapsed by default in the mod manager."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageViewGeneralSettings() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As New Global.Telerik.Web.UI.RadPageView()
        PageViewGeneralSettings = __ctrl
        __ctrl.SkinID = "RadPageView"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PageViewGeneralSettings"
        Dim FieldValue3, FieldValue5 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim FieldName1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim FieldValue4 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim FieldValue6 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim FieldName2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim FieldValue7 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim FieldName5 As Global.TCAdmin.SDK.Web.UI.Label
        Dim FieldValue12 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim FieldValue13, FieldValue14, FieldValue8, FieldValue9, FieldValue10 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim FieldName3 As Global.TCAdmin.SDK.Web.UI.Label
        Dim FieldValue11 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim FieldName4 As Global.TCAdmin.SDK.Web.UI.Label
        Dim FieldValue1 As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim FieldValue2 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        ctrl.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3463, 423, True))

        FieldValue3 = Me.__BuildControlCheckBoxAlwaysStartCPU0()
        ctrl.AddParsedSubObject(FieldValue3)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue8 = Me.__BuildControlCheckBoxEnableInteractDesktop()
        ctrl.AddParsedSubObject(FieldValue8)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue9 = Me.__BuildControlCheckBoxEnableConfigFilesIcon()
        ctrl.AddParsedSubObject(FieldValue9)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue10 = Me.__BuildControlCheckBoxEnableLogViewer()
        ctrl.AddParsedSubObject(FieldValue10)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                            "))

        FieldName3 = Me.__BuildControlLabelLogExtensions()
        ctrl.AddParsedSubObject(FieldName3)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue11 = Me.__BuildControlTextBoxLogExtensions()
        ctrl.AddParsedSubObject(FieldValue11)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                            "))

        FieldName4 = Me.__BuildControlLabelBrandedText()
        ctrl.AddParsedSubObject(FieldName4)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue1 = Me.__BuildControlTextBoxBrandedText()
        ctrl.AddParsedSubObject(FieldValue1)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue2 = Me.__BuildControlCheckBoxSpaceBrandedText()
        ctrl.AddParsedSubObject(FieldValue2)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue5 = Me.__BuildControlCheckBoxBrandedTextAtEnd()
        ctrl.AddParsedSubObject(FieldValue5)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                            "))

        FieldName1 = Me.__BuildControlLabelBrandedTextRegularExpression()
        ctrl.AddParsedSubObject(FieldName1)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue4 = Me.__BuildControlTextBoxBrandedTextRegularExpression()
        ctrl.AddParsedSubObject(FieldValue4)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue6 = Me.__BuildControlCheckBoxBrandedTextRegularExpressionCaseInsensitive()
        ctrl.AddParsedSubObject(FieldValue6)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                            "))

        FieldName2 = Me.__BuildControlLabelStopDelay()
        ctrl.AddParsedSubObject(FieldName2)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue7 = Me.__BuildControlNumericTextBoxStopDelay()
        ctrl.AddParsedSubObject(FieldValue7)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                            "))

        FieldName5 = Me.__BuildControlLabelScheduledTasksLimit()
        ctrl.AddParsedSubObject(FieldName5)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue12 = Me.__BuildControlNumericTextBoxScheduledTasksLimit()
        ctrl.AddParsedSubObject(FieldValue12)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue13 = Me.__BuildControlCheckBoxForceConfigEditorCreation()
        ctrl.AddParsedSubObject(FieldValue13)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""FieldName"">
                        </td>
                        <td class=""FieldValue"">
                            "))

        FieldValue14 = Me.__BuildControlCheckBoxCollapseModGroups()
        ctrl.AddParsedSubObject(FieldValue14)

        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("
                        </td>
                    </tr>
                    <tr>
                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">
                        </td>
                    </tr>
                </table>
            "))

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCmdLineVariables() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCmdLineVariables = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelCmdLineVariables"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Variables:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCmdLineVariables() As interface_gamehosting_usercontrols_objectselection_variables_ascx
        Dim __ctrl As New interface_gamehosting_usercontrols_objectselection_variables_ascx()
        CmdLineVariables = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "CmdLineVariables"
        __ctrl.ToolTip = "Variables that can be used to create the commandlines. Choose a variable and click on Insert. The variable will be inserted into the selected field."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLinkInsertCommandLines() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.HyperLink()
        HyperLinkInsertCommandLines = __ctrl
        __ctrl.SkinID = "HyperLinkCommand"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HyperLinkInsertCommandLines"
        Dim ctrl As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("[ Insert ]"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDefaultCmdLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDefaultCmdLine = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDefaultCmdLine"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Default Commandline:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDefaultCmdLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxDefaultCmdLine = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxDefaultCmdLine"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id")
        __ctrl.ToolTip = "The default commandline used for this game. You may use default and custom variables."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateCmdLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPrivateCmdLine = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPrivateCmdLine"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Private Commandline:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPrivateCmdLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxPrivateCmdLine = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxPrivateCmdLine"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id")
        __ctrl.ToolTip = "The commandline used when the game is private. If no commandline is specified the default commandline will be used. You may use default and custom variables."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDefaultCustomCmdLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDefaultCustomCmdLine = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelDefaultCustomCmdLine"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Default Custom Commandline:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDefaultCustomCmdLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxDefaultCustomCmdLine = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxDefaultCustomCmdLine"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id")
        __ctrl.ToolTip = "The commandline used when building a custom commandline. Use the 'User commandline' variable to specify where the user's custom commandline will be inserted. You may use default and custom variables."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPrivateCustomCmdLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPrivateCustomCmdLine = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPrivateCustomCmdLine"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Private Custom Commandline:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxPrivateCustomCmdLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxPrivateCustomCmdLine = __ctrl
        __ctrl.SkinID = "TextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "TextBoxPrivateCustomCmdLine"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onfocus", "window.SelectedCommandLineField=this.id")
        __ctrl.ToolTip = "The commandline used for private game servers when building a custom commandline. Use the 'User commandline' variable to specify where the user's custom commandline will be inserted. If no commandline is specified the default custom commandline will be used. You may use default and custom variables."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxDisableCustomCmdLineParameterSelection() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxDisableCustomCmdLineParameterSelection = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxDisableCustomCmdLineParameterSelection"
        __ctrl.Text = "Disable parameter selection"
        __ctrl.ToolTip = "When creating a new command line the selection checkboxes are not visible."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPredefCmdLines() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPredefCmdLines = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPredefCmdLines"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Predefined Commandlines"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridCmdLines() As interface_base_usercontrols_grid_grid_ascx
        Dim __ctrl As New interface_base_usercontrols_grid_grid_ascx()
        GridCmdLines = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GridCmdLines"
        __ctrl.CanAddNew = True
        __ctrl.EnableCache = False
        __ctrl.EnableExport = False
        __ctrl.EnableFiltering = False
        __ctrl.EnableGridSettings = False
        __ctrl.EnablePaging = False
        __ctrl.ShowFooter = True
        __ctrl.ShowHeader = True
        __ctrl.EnableRefresh = False
        __ctrl.EnableSorting = False
        __ctrl.AlwaysShowMessage = False
        __ctrl.EnableMaxHeight = False
        __ctrl.EnableGrouping = False
        Return __ctrl
    End Function
End Class
End Namespace
