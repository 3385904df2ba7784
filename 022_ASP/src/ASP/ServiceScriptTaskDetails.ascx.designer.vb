Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_servicescripttaskdetails_ascx
        Inherits Global.Web.GameHosting.ServiceScriptTaskDetails

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ServiceScriptTaskDetails.ascx"
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        Private Function BuildControlTabGeneralSettings() As Global.Telerik.Web.UI.RadTab
            Dim tab As New Global.Telerik.Web.UI.RadTab()
            TabGeneralSettings = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Script Schedule"
            tab.PageViewID = "PageViewTaskSettings"
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabGeneralSettings")
            Return tab
        End Function

        Private Function BuildControlTabScriptParameters() As Global.Telerik.Web.UI.RadTab
            Dim tab As New Global.Telerik.Web.UI.RadTab()
            TabScriptParameters = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Script Parameters"
            tab.PageViewID = "PageViewScriptParameters"
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabScriptParameters")
            tab.Visible = False
            Return tab
        End Function

        Private Function BuildControlTabAdvanced() As Global.Telerik.Web.UI.RadTab
            Dim tab As New Global.Telerik.Web.UI.RadTab()
            TabAdvanced = tab
            tab.ApplyStyleSheetSkin(Me.Page)
            tab.Text = "Advanced Options"
            tab.PageViewID = "PageViewAdvanced"
            CType(tab, IAttributeAccessor).SetAttribute("ID", "TabAdvanced")
            Return tab
        End Function

        Private Sub BuildControlTabs(ByVal tabs As Global.Telerik.Web.UI.RadTabCollection)
            tabs.Add(BuildControlTabGeneralSettings())
            tabs.Add(BuildControlTabScriptParameters())
            tabs.Add(BuildControlTabAdvanced())
        End Sub

        Private Function BuildControlRadTabStripTaskSettings() As Global.Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
            RadTabStripTaskSettings = tabStrip
            tabStrip.SkinID = "RadTabStrip"
            tabStrip.ApplyStyleSheetSkin(Me.Page)
            tabStrip.ID = "RadTabStripTaskSettings"
            tabStrip.MultiPageID = "RadMultiPageTaskSettings"
            tabStrip.SelectedIndex = 0
            BuildControlTabs(tabStrip.Tabs)
            Return tabStrip
        End Function

        Private Function BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = toolBar
            toolBar.InitializeAsUserControl(Me.Page)
            toolBar.ID = "TabToolBar1"
            Return toolBar
        End Function

        Private Function BuildControlLabelScriptName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelScriptName = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelScriptName"
            label.Text = "Script:"
            label.EnableViewState = False
            Return label
        End Function

        Private Function BuildControlLabelScriptNameDisplay() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelScriptNameDisplay = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelScriptNameDisplay"
            label.Text = ""
            Return label
        End Function

        Private Function BuildControlLabelRConPassword() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelRConPassword = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelRConPassword"
            label.Text = "RCON Password:"
            label.EnableViewState = False
            Return label
        End Function

        Private Function BuildControlRConPasswordNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlLabelRConPassword())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        Private Function BuildControlTextBoxRConPassword() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxRConPassword = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxRConPassword"
            textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
            Return textBox
        End Function

        Private Function BuildControlRConPasswordValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlTextBoxRConPassword())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        Private Sub BuildControlRConPasswordCells(ByVal cells As HtmlTableCellCollection)
            cells.Add(BuildControlRConPasswordNameCell())
            cells.Add(BuildControlRConPasswordValueCell())
        End Sub

        Private Function BuildControlTRRConPassword() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRRConPassword = row
            row.ID = "TRRConPassword"
            row.Visible = False
            BuildControlRConPasswordCells(row.Cells)
            Return row
        End Function

        Private Function BuildControlLabelConsoleCommand() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelConsoleCommand = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelConsoleCommand"
            label.Text = "Command to Execute:"
            label.EnableViewState = False
            Return label
        End Function

        Private Function BuildControlConsoleCommandNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlLabelConsoleCommand())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        Private Function BuildControlTextBoxConsoleCommand() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxConsoleCommand = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxConsoleCommand"
            Return textBox
        End Function

        Private Function BuildControlConsoleCommandValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlTextBoxConsoleCommand())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        Private Sub BuildControlConsoleCommandCells(ByVal cells As HtmlTableCellCollection)
            cells.Add(BuildControlConsoleCommandNameCell())
            cells.Add(BuildControlConsoleCommandValueCell())
        End Sub

        Private Function BuildControlTRConsoleCommand() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRConsoleCommand = row
            row.ID = "TRConsoleCommand"
            row.Visible = False
            BuildControlConsoleCommandCells(row.Cells)
            Return row
        End Function

        Private Function BuildControlLabelName() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelName = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelName"
            label.Text = "Name:"
            label.EnableViewState = False
            Return label
        End Function

        Private Function BuildControlTextBoxName() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxName = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxName"
            textBox.ToolTip = "The recurring task's name."
            Return textBox
        End Function

        Private Function BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
            Dim validator As New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorName = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RequiredFieldValidatorName"
            validator.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            validator.ControlToValidate = "TextBoxName"
            validator.ValidationGroup = "RecurringTask"
            validator.ErrorMessage = "The recurring task's name is required."
            validator.SetFocusOnError = True
            Return validator
        End Function

        Private Function BuildControlCheckBoxEnabled() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxEnabled = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxEnabled"
            checkBox.Checked = True
            checkBox.Text = "Enabled"
            checkBox.ToolTip = "Enable or disable the recurring task."
            Return checkBox
        End Function

        Private Function BuildControlTrigger1() As interface_taskscheduler_usercontrols_trigger_ascx
            Dim trigger As New interface_taskscheduler_usercontrols_trigger_ascx()
            Trigger1 = trigger
            trigger.InitializeAsUserControl(Me.Page)
            trigger.ID = "Trigger1"
            Return trigger
        End Function

        Private Function BuildControlRecordInformation1() As interface_base_usercontrols_recordinformation_ascx
            Dim recordInformation As New interface_base_usercontrols_recordinformation_ascx()
            RecordInformation1 = recordInformation
            recordInformation.InitializeAsUserControl(Me.Page)
            recordInformation.ID = "RecordInformation1"
            Return recordInformation
        End Function

        Private Function BuildControlPageViewTaskSettings() As Global.Telerik.Web.UI.RadPageView
            Dim pageView As New Global.Telerik.Web.UI.RadPageView()
            PageViewTaskSettings = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewTaskSettings"
            pageView.Selected = True
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" class=""Table"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlLabelScriptName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlLabelScriptNameDisplay())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>                    " & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildControlTRRConPassword())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildControlTRConsoleCommand())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlLabelName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlTextBoxName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div class=""Validator"">"))
            parser.AddParsedSubObject(BuildControlRequiredFieldValidatorName())
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlCheckBoxEnabled())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildControlTrigger1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildControlRecordInformation1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return pageView
        End Function

        Private Function BuildControlFormViewer1() As interface_base_usercontrols_dynamicforms_formviewer_ascx
            Dim formViewer As New interface_base_usercontrols_dynamicforms_formviewer_ascx()
            FormViewer1 = formViewer
            formViewer.InitializeAsUserControl(Me.Page)
            formViewer.ID = "FormViewer1"
            Return formViewer
        End Function

        Private Function BuildControlPanelConfig() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelConfig = panel
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelConfig"
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <table cellpadding=""0"" cellspacing=""0"" border=""0"" class=""Table"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(BuildControlFormViewer1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                "))
            Return panel
        End Function

        Private Function BuildControlPageViewScriptParameters() As Global.Telerik.Web.UI.RadPageView
            Dim pageView As New Global.Telerik.Web.UI.RadPageView()
            PageViewScriptParameters = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewScriptParameters"
            pageView.Selected = False
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            parser.AddParsedSubObject(BuildControlPanelConfig())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return pageView
        End Function

        Private Function BuildControlLabelPlayersConnected() As Global.TCAdmin.SDK.Web.UI.Label
            Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelPlayersConnected = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelPlayersConnected"
            label.EnableViewState = False
            label.Text = "If Players are Connected:"
            Return label
        End Function

        Private Function BuildControlPlayersConnectedNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlLabelPlayersConnected())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        Private Function BuildControlRadioButtonForceExecution() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim radioButton As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonForceExecution = radioButton
            radioButton.SkinID = "RadioButton"
            radioButton.ApplyStyleSheetSkin(Me.Page)
            radioButton.ID = "RadioButtonForceExecution"
            radioButton.GroupName = "PlayersConnected"
            radioButton.Text = "Force execution"
            radioButton.Checked = True
            radioButton.ToolTip = "Execute the script even if players are connected."
            Return radioButton
        End Function

        Private Function BuildControlRadioButtonWaitEmpty() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim radioButton As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonWaitEmpty = radioButton
            radioButton.SkinID = "RadioButton"
            radioButton.ApplyStyleSheetSkin(Me.Page)
            radioButton.ID = "RadioButtonWaitEmpty"
            radioButton.GroupName = "PlayersConnected"
            radioButton.Text = "Wait until empty"
            radioButton.ToolTip = "Waits until the players have disconnected. This option may cause conflict with other scheduled tasks."
            Return radioButton
        End Function

        Private Function BuildControlRadioButtonSkipExecution() As Global.TCAdmin.SDK.Web.UI.RadioButton
            Dim radioButton As New Global.TCAdmin.SDK.Web.UI.RadioButton()
            RadioButtonSkipExecution = radioButton
            radioButton.SkinID = "RadioButton"
            radioButton.ApplyStyleSheetSkin(Me.Page)
            radioButton.ID = "RadioButtonSkipExecution"
            radioButton.GroupName = "PlayersConnected"
            radioButton.Text = "Skip execution"
            radioButton.ToolTip = "The script is not executed. The next execution time is scheduled."
            Return radioButton
        End Function

        Private Function BuildControlPlayersConnectedValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlRadioButtonForceExecution())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlRadioButtonWaitEmpty())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(BuildControlRadioButtonSkipExecution())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return cell
        End Function

        Private Sub BuildControlPlayersConnectedCells(ByVal cells As HtmlTableCellCollection)
            cells.Add(BuildControlPlayersConnectedNameCell())
            cells.Add(BuildControlPlayersConnectedValueCell())
        End Sub

        Private Function BuildControlTRPlayersConnected() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRPlayersConnected = row
            row.ID = "TRPlayersConnected"
            BuildControlPlayersConnectedCells(row.Cells)
            Return row
        End Function

        Private Function BuildControlSteamUpdateNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Return cell
        End Function

        Private Function BuildControlCheckBoxSteamUpdateIfNewVersionAvailable() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxSteamUpdateIfNewVersionAvailable = checkBox
            checkBox.SkinID = "CheckBox"
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxSteamUpdateIfNewVersionAvailable"
            checkBox.Text = "Update only if new version is available"
            checkBox.ToolTip = "Check if there is an update available before running the Steam update. The service will not be restarted if a new update isn't available."
            Return checkBox
        End Function

        Private Function BuildControlSteamUpdateValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox = BuildControlCheckBoxSteamUpdateIfNewVersionAvailable()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(checkBox)
            Return cell
        End Function

        Private Sub BuildControlSteamUpdateCells(ByVal cells As HtmlTableCellCollection)
            cells.Add(BuildControlSteamUpdateNameCell())
            cells.Add(BuildControlSteamUpdateValueCell())
        End Sub

        Private Function BuildControlTRSteamUpdateIfNewVersionAvailable() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRSteamUpdateIfNewVersionAvailable = row
            row.ID = "TRSteamUpdateIfNewVersionAvailable"
            row.Visible = False
            BuildControlSteamUpdateCells(row.Cells)
            Return row
        End Function

        Private Function BuildControlPageViewAdvanced() As Global.Telerik.Web.UI.RadPageView
            Dim pageView As New Global.Telerik.Web.UI.RadPageView()
            PageViewAdvanced = pageView
            pageView.SkinID = "RadPageView"
            pageView.ApplyStyleSheetSkin(Me.Page)
            pageView.ID = "PageViewAdvanced"
            pageView.Selected = False
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"" border=""0"" class=""Table"">" & vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildControlTRPlayersConnected())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            parser.AddParsedSubObject(BuildControlTRSteamUpdateIfNewVersionAvailable())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return pageView
        End Function

        Private Function BuildControlRadMultiPageTaskSettings() As Global.Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
            RadMultiPageTaskSettings = multiPage
            multiPage.SkinID = "RadMultiPage"
            multiPage.ApplyStyleSheetSkin(Me.Page)
            multiPage.ID = "RadMultiPageTaskSettings"
            multiPage.SelectedIndex = 0
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(BuildControlPageViewTaskSettings())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(BuildControlPageViewScriptParameters())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            parser.AddParsedSubObject(BuildControlPageViewAdvanced())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return multiPage
        End Function

        Private Function BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
            PanelContainer = panel
            panel.SkinID = "Panel"
            panel.ApplyStyleSheetSkin(Me.Page)
            panel.ID = "PanelContainer"
            panel.IsHeaderContainer = True
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
            parser.AddParsedSubObject(BuildControlRadTabStripTaskSettings())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(BuildControlTabToolBar1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "        "))
            parser.AddParsedSubObject(BuildControlRadMultiPageTaskSettings())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    </div>" & vbCrLf))
            Return panel
        End Function

        Private Sub BuildControlTree(ByVal container As interface_gamehosting_usercontrols_servicescripttaskdetails_ascx)
            Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = BuildControlPanelContainer()
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(panel)
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            BuildControlTree(Me)
        End Sub

    End Class

End Namespace
