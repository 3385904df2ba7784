' Builds the server controls for three parts of the game details form: the web console settings,
' the mail template lists and the fast download fields. Each builder creates one control, stores
' it in the class field of the same name, applies its skin and sets its ID, text and tooltip.
' Container builders call the leaf builders in page order and append each result through
' IParserAccessor, with literal HTML fragments between them, so the order of the calls is the
' order of rendering. Rows nest the same way: a row builder passes its Cells collection to a
' cell-list builder, which appends the cells returned by the cell builders. The fields set here
' are how the other members of the class reach these controls.
Imports Web.GameHosting
Imports DataTier = TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Web
Imports TCAdmin.SDK.Misc
Imports TCAdmin.GameHosting.SDK

Namespace Global.ASP
Partial Class interface_gamehosting_usercontrols_gamedetails_ascx

    Inherits Web.GameHosting.GameDetails
    Private Function __BuildControlTextBoxConsoleOutputLogFile() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctl As TCAdmin.SDK.Web.UI.TextBox

        ctl = New TCAdmin.SDK.Web.UI.TextBox

        ' The field is assigned before any property is set, so the field and the local ctl are the
        ' same instance and every setting below is visible through the field.
        Me.TextBoxConsoleOutputLogFile = ctl


        ' SkinID has to be set before ApplyStyleSheetSkin, because that call looks up the theme
        ' skin by this ID. If it were set afterwards, the control would get the default skin
        ' instead.
        ctl.SkinID = "TextBox"

        ' The skin is applied before the explicit assignments below, so those assignments override
        ' any value the skin sets for the same property.
        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "TextBoxConsoleOutputLogFile"

        ' MaxLength renders as the input's maxlength attribute and only limits typing in the
        ' browser. A posted value is not checked against it here.
        ctl.MaxLength = 255

        ctl.ToolTip = "The relative path to the console log. Specify more than one file seperated by ';'. Wild cards are supported."

        __BuildControlTextBoxConsoleOutputLogFile = ctl

    End Function

    ''' <summary>
    ''' Builds the value cell of the console log row. It is a td with class FieldValue holding
    ''' indentation whitespace, then the log file text box, then trailing whitespace.
    ''' </summary>
    Private Function __BuildControl__control39() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctl As System.Web.UI.HtmlControls.HtmlTableCell

        ctl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' HtmlTableCell has no CssClass property, so the class is written through
        ' IAttributeAccessor into the cell's attribute collection and renders as
        ' class="FieldValue".
        CType(ctl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")


        ' AddParsedSubObject appends to the cell's Controls collection, so the order of the calls
        ' that follow is the order in which the children render.
        Dim __parser As System.Web.UI.IParserAccessor = ctl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))


        ' This local only has the same name as the class field. It holds the builder's return
        ' value, and the builder has already stored that same control in the field.
        Dim TextBoxConsoleOutputLogFile As TCAdmin.SDK.Web.UI.TextBox

        TextBoxConsoleOutputLogFile = Me.__BuildControlTextBoxConsoleOutputLogFile()

        __parser.AddParsedSubObject(TextBoxConsoleOutputLogFile)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __BuildControl__control39 = ctl

    End Function

    ''' <summary>
    ''' Fills the console log row's cell collection with two cells: first the one from
    ''' __BuildControl__control38, then the value cell that holds the text box. Swapping the two
    ''' calls would swap the columns.
    ''' </summary>
    Private Sub __BuildControl__control37(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control38()

        __ctrl.Add(__ctrl1)


        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control39()

        __ctrl.Add(__ctrl2)

    End Sub

    ''' <summary>
    ''' Builds the console log row as a server-side table row. It is appended to the panel among
    ''' literal rows, so both of its cells are reachable as one control.
    ''' </summary>
    Private Function __BuildControlTRWebConsoleOutputLogfile() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim ctl As System.Web.UI.HtmlControls.HtmlTableRow

        ctl = New System.Web.UI.HtmlControls.HtmlTableRow

        ' The field is set before the ID and cells, matching the other builders, so the field
        ' always refers to the fully built row.
        Me.TRWebConsoleOutputLogfile = ctl

        ctl.ID = "TRWebConsoleOutputLogfile"

        ' The cells are added through the row's own Cells collection, which parents them to this
        ' row.
        Me.__BuildControl__control37(ctl.Cells)

        __BuildControlTRWebConsoleOutputLogfile = ctl

    End Function

    ''' <summary>
    ''' Creates the caption for the input source radios.
    ''' </summary>
    Private Function __BuildControlLabelConsoleInputSource() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelConsoleInputSource = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ' View state is off because this builder sets the label text again on every request.
        ' Keeping it in view state would only make the page larger.
        ctl.EnableViewState = False

        ctl.ID = "LabelConsoleInputSource"


        ctl.Text = "Web Console Input Source:"

        __BuildControlLabelConsoleInputSource = ctl

    End Function

    ''' <summary>
    ''' Creates the RCon choice for the console input source.
    ''' </summary>
    Private Function __BuildControlRadioButtonConsoleInputRCon() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctl As TCAdmin.SDK.Web.UI.RadioButton

        ctl = New TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonConsoleInputRCon = ctl


        ctl.SkinID = "RadioButton"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "RadioButtonConsoleInputRCon"


        ctl.Text = "RCon protocol"

        ' The RCon and Console input radios share the group name ConsoleInputSource, so the
        ' browser allows only one of the two to be selected at a time.
        ctl.GroupName = "ConsoleInputSource"

        ctl.ToolTip = "Use the game's rcon protocol to send commands to the console."

        ' RCon starts checked, so a new form shows RCon selected until a posted or loaded value
        ' changes it.
        ctl.Checked = True

        ' AutoPostBack submits the form as soon as the selection changes, so the server receives
        ' the new choice without a separate submit.
        ctl.AutoPostBack = True

        __BuildControlRadioButtonConsoleInputRCon = ctl

    End Function

    ''' <summary>
    ''' Creates the Console commands choice, the second radio in the ConsoleInputSource group. Its
    ''' tooltip warns that Linux needs the console input option and that some games do not support
    ''' it.
    ''' </summary>
    Private Function __BuildControlRadioButtonConsoleInputConsole() As TCAdmin.SDK.Web.UI.RadioButton
        Dim ctl As TCAdmin.SDK.Web.UI.RadioButton

        ctl = New TCAdmin.SDK.Web.UI.RadioButton

        Me.RadioButtonConsoleInputConsole = ctl


        ctl.SkinID = "RadioButton"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "RadioButtonConsoleInputConsole"


        ctl.Text = "Console commands"

        ctl.GroupName = "ConsoleInputSource"

        ctl.ToolTip = "Write the commands directly to the console. On Linux, Text Console > Control Console's Input is required. Some games are not compatible with this option."

        ' This radio sets no Checked value, so it starts unchecked while its partner is checked.
        ' It posts back on change, just as the RCon radio does.
        ctl.AutoPostBack = True

        __BuildControlRadioButtonConsoleInputConsole = ctl

    End Function

    ''' <summary>
    ''' Builds the name cell of the print rcon response row. It is a td with class FieldName that
    ''' holds only whitespace, so the check box in the next cell lines up with the value column of
    ''' the rows above.
    ''' </summary>
    Private Function __BuildControl__control41() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctl As System.Web.UI.HtmlControls.HtmlTableCell

        ctl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(ctl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")


        Dim __parser As System.Web.UI.IParserAccessor = ctl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __BuildControl__control41 = ctl

    End Function

    ''' <summary>
    ''' Creates the check box that asks for rcon responses to be added to the console output. It has
    ''' no Checked setting, so it starts unchecked.
    ''' </summary>
    Private Function __BuildControlCheckBoxPrintRConResponse() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctl As TCAdmin.SDK.Web.UI.CheckBox

        ctl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxPrintRConResponse = ctl


        ctl.SkinID = "CheckBox"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "CheckBoxPrintRConResponse"


        ctl.Text = "Print rcon response"

        ctl.ToolTip = "If the rcon response is not saved or printed on the console enable this option so it is added to the output."

        __BuildControlCheckBoxPrintRConResponse = ctl

    End Function

    ''' <summary>
    ''' Builds the value cell of the print rcon response row. It wraps the check box in whitespace
    ''' literals, like the value cell of the console log row.
    ''' </summary>
    Private Function __BuildControl__control42() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctl As System.Web.UI.HtmlControls.HtmlTableCell

        ctl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(ctl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")


        Dim __parser As System.Web.UI.IParserAccessor = ctl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))


        Dim CheckBoxPrintRConResponse As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxPrintRConResponse = Me.__BuildControlCheckBoxPrintRConResponse()

        __parser.AddParsedSubObject(CheckBoxPrintRConResponse)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))

        __BuildControl__control42 = ctl

    End Function

    ''' <summary>
    ''' Fills the print rcon response row with two cells, in order: the empty name cell, then the
    ''' cell that holds the check box.
    ''' </summary>
    Private Sub __BuildControl__control40(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control41()

        __ctrl.Add(__ctrl1)


        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl2 = Me.__BuildControl__control42()

        __ctrl.Add(__ctrl2)

    End Sub

    ''' <summary>
    ''' Builds the print rcon response row. Unlike the literal rows around it, this row has its own
    ''' ID and field, so it exists as a server control that can be handled on its own.
    ''' </summary>
    Private Function __BuildControlTRWebConsolePrintRConResponse() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim ctl As System.Web.UI.HtmlControls.HtmlTableRow

        ctl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.TRWebConsolePrintRConResponse = ctl

        ctl.ID = "TRWebConsolePrintRConResponse"

        Me.__BuildControl__control40(ctl.Cells)

        __BuildControlTRWebConsolePrintRConResponse = ctl

    End Function

    ''' <summary>
    ''' Lays out the web console settings as a single table inside the panel. Each control is
    ''' appended and then followed by a literal that closes its cell and opens the next one. The
    ''' markup stays balanced only if the controls and literals keep this order.
    ''' </summary>
    Private Function __BuildControlPanelWebConsoleContainer() As TCAdmin.SDK.Web.UI.Panel
        Dim ctl As TCAdmin.SDK.Web.UI.Panel

        ctl = New TCAdmin.SDK.Web.UI.Panel

        Me.PanelWebConsoleContainer = ctl


        ' No SkinID is set here, so ApplyStyleSheetSkin uses the theme's default Panel skin, if
        ' there is one.
        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "PanelWebConsoleContainer"


        Dim __parser As System.Web.UI.IParserAccessor = ctl

        ' The returned literal supplies all the markup that comes before the enable check box. The
        ' arguments are passed as they stand.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6542, 463, True))


        Dim CheckBoxEnableWebConsole As TCAdmin.SDK.Web.UI.CheckBox

        CheckBoxEnableWebConsole = Me.__BuildControlCheckBoxEnableWebConsole()

        __parser.AddParsedSubObject(CheckBoxEnableWebConsole)

        ' This literal closes the enable check box's cell and row, then opens the output source
        ' row and its name cell. The server treats these tags as plain text, so a broken edit here
        ' only shows up in the rendered page.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))


        Dim LabelConsoleOutputSource As TCAdmin.SDK.Web.UI.Label

        LabelConsoleOutputSource = Me.__BuildControlLabelConsoleOutputSource()

        __parser.AddParsedSubObject(LabelConsoleOutputSource)

        ' Closes the output source name cell and opens its value cell, so both output radios that
        ' follow share one cell, separated by whitespace.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))


        Dim RadioButtonConsoleOutputLogFile As TCAdmin.SDK.Web.UI.RadioButton

        RadioButtonConsoleOutputLogFile = Me.__BuildControlRadioButtonConsoleOutputLogFile()

        __parser.AddParsedSubObject(RadioButtonConsoleOutputLogFile)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))


        Dim RadioButtonConsoleOutputConsole As TCAdmin.SDK.Web.UI.RadioButton

        RadioButtonConsoleOutputConsole = Me.__BuildControlRadioButtonConsoleOutputConsole()

        __parser.AddParsedSubObject(RadioButtonConsoleOutputConsole)

        ' Ends the output source row before the server-side console log row is appended. This
        ' keeps that row a sibling of the others rather than nested inside a cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))


        Dim TRWebConsoleOutputLogfile As System.Web.UI.HtmlControls.HtmlTableRow

        TRWebConsoleOutputLogfile = Me.__BuildControlTRWebConsoleOutputLogfile()

        __parser.AddParsedSubObject(TRWebConsoleOutputLogfile)

        ' Opens the input source row with its name cell, right after the server-side console log
        ' row.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))


        Dim LabelConsoleInputSource As TCAdmin.SDK.Web.UI.Label

        LabelConsoleInputSource = Me.__BuildControlLabelConsoleInputSource()

        __parser.AddParsedSubObject(LabelConsoleInputSource)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))


        Dim RadioButtonConsoleInputRCon As TCAdmin.SDK.Web.UI.RadioButton

        RadioButtonConsoleInputRCon = Me.__BuildControlRadioButtonConsoleInputRCon()

        __parser.AddParsedSubObject(RadioButtonConsoleInputRCon)

        ' Whitespace between the two input radios keeps them on one line, side by side in the same
        ' value cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))


        Dim RadioButtonConsoleInputConsole As TCAdmin.SDK.Web.UI.RadioButton

        RadioButtonConsoleInputConsole = Me.__BuildControlRadioButtonConsoleInputConsole()

        __parser.AddParsedSubObject(RadioButtonConsoleInputConsole)

        ' Closes the input source row, so the print rcon response row that follows starts at table
        ' level.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        "))


        Dim TRWebConsolePrintRConResponse As System.Web.UI.HtmlControls.HtmlTableRow

        TRWebConsolePrintRConResponse = Me.__BuildControlTRWebConsolePrintRConResponse()

        __parser.AddParsedSubObject(TRWebConsolePrintRConResponse)

        ' Closes the table. Nothing else is added to the panel after this point.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </table>" & vbCrLf & "                "))

        __BuildControlPanelWebConsoleContainer = ctl

    End Function

    ''' <summary>
    ''' Builds the Telerik RadPageView for the web console. It wraps the container panel between two
    ''' whitespace literals and is the panel's only parent here, so every web console control
    ''' renders through this view.
    ''' </summary>
    Private Function __BuildControlPageViewWebConsole() As Telerik.Web.UI.RadPageView
        Dim ctl As Telerik.Web.UI.RadPageView

        ctl = New Telerik.Web.UI.RadPageView

        Me.PageViewWebConsole = ctl


        ctl.SkinID = "RadPageView"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "PageViewWebConsole"


        Dim __parser As System.Web.UI.IParserAccessor = ctl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))


        Dim PanelWebConsoleContainer As TCAdmin.SDK.Web.UI.Panel

        PanelWebConsoleContainer = Me.__BuildControlPanelWebConsoleContainer()

        __parser.AddParsedSubObject(PanelWebConsoleContainer)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        __BuildControlPageViewWebConsole = ctl

    End Function

    ''' <summary>
    ''' Caption for the install user template list. View state is off because the text is set again
    ''' on each build.
    ''' </summary>
    Private Function __BuildControlLabelInstallUserTemplate() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelInstallUserTemplate = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.EnableViewState = False

        ctl.ID = "LabelInstallUserTemplate"


        ctl.Text = "Install User Template:"

        __BuildControlLabelInstallUserTemplate = ctl

    End Function

    ''' <summary>
    ''' Creates the list for the install user template.
    ''' </summary>
    Private Function __BuildControlDropDownListInstallUserTemplate() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctl As TCAdmin.SDK.Web.UI.DropDownList

        ctl = New TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListInstallUserTemplate = ctl


        ctl.SkinID = "DropDownList"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "DropDownListInstallUserTemplate"

        ' DataTextField and DataValueField take effect when the list is bound. Each bound item
        ' shows its Name and posts back its UniqueKeyValue, so SelectedValue is the key and not
        ' the displayed text. No items are added here, so the list stays empty until it is bound.
        ctl.DataTextField = "Name"

        ctl.DataValueField = "UniqueKeyValue"

        __BuildControlDropDownListInstallUserTemplate = ctl

    End Function

    Private Function __BuildControlLabelInstallAdminTemplate() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelInstallAdminTemplate = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.EnableViewState = False

        ctl.ID = "LabelInstallAdminTemplate"


        ctl.Text = "Install Admin Template:"

        __BuildControlLabelInstallAdminTemplate = ctl

    End Function

    ''' <summary>
    ''' Creates the install admin template list. It is bound the same way as the user list: Name is
    ''' shown and UniqueKeyValue is the value.
    ''' </summary>
    Private Function __BuildControlDropDownListInstallAdminTemplate() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctl As TCAdmin.SDK.Web.UI.DropDownList

        ctl = New TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListInstallAdminTemplate = ctl


        ctl.SkinID = "DropDownList"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "DropDownListInstallAdminTemplate"

        ctl.DataTextField = "Name"

        ctl.DataValueField = "UniqueKeyValue"

        __BuildControlDropDownListInstallAdminTemplate = ctl

    End Function

    Private Function __BuildControlLabelReinstallUserTemplate() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelReinstallUserTemplate = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.EnableViewState = False

        ctl.ID = "LabelReinstallUserTemplate"


        ctl.Text = "Reinstall User Template:"

        __BuildControlLabelReinstallUserTemplate = ctl

    End Function

    ''' <summary>
    ''' Creates the reinstall user template list. Its binding fields match the install lists, so the
    ''' same data source shape works for all four lists.
    ''' </summary>
    Private Function __BuildControlDropDownListReinstallUserTemplate() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctl As TCAdmin.SDK.Web.UI.DropDownList

        ctl = New TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListReinstallUserTemplate = ctl


        ctl.SkinID = "DropDownList"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "DropDownListReinstallUserTemplate"

        ctl.DataTextField = "Name"

        ctl.DataValueField = "UniqueKeyValue"

        __BuildControlDropDownListReinstallUserTemplate = ctl

    End Function

    Private Function __BuildControlLabelReinstallAdminTemplate() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelReinstallAdminTemplate = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.EnableViewState = False

        ctl.ID = "LabelReinstallAdminTemplate"


        ctl.Text = "Reinstall Admin Template:"

        __BuildControlLabelReinstallAdminTemplate = ctl

    End Function

    ''' <summary>
    ''' Creates the reinstall admin template list, the last of the four lists, with the same
    ''' Name/UniqueKeyValue binding.
    ''' </summary>
    Private Function __BuildControlDropDownListReinstallAdminTemplate() As TCAdmin.SDK.Web.UI.DropDownList
        Dim ctl As TCAdmin.SDK.Web.UI.DropDownList

        ctl = New TCAdmin.SDK.Web.UI.DropDownList

        Me.DropDownListReinstallAdminTemplate = ctl


        ctl.SkinID = "DropDownList"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "DropDownListReinstallAdminTemplate"

        ctl.DataTextField = "Name"

        ctl.DataValueField = "UniqueKeyValue"

        __BuildControlDropDownListReinstallAdminTemplate = ctl

    End Function

    ''' <summary>
    ''' Lays out four label and list pairs in table rows: install user, install admin, reinstall
    ''' user and reinstall admin. Within each pair, a literal closes the name cell and opens the
    ''' value cell. Between pairs, a literal closes the row and opens the next row's name cell.
    ''' </summary>
    Private Function __BuildControlPageViewMailTemplates() As Telerik.Web.UI.RadPageView
        Dim ctl As Telerik.Web.UI.RadPageView

        ctl = New Telerik.Web.UI.RadPageView

        Me.PageViewMailTemplates = ctl


        ctl.SkinID = "RadPageView"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "PageViewMailTemplates"


        Dim __parser As System.Web.UI.IParserAccessor = ctl

        ' The returned literal supplies the markup before the first label. The arguments are
        ' passed as they stand.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7005, 375, True))


        Dim LabelInstallUserTemplate As TCAdmin.SDK.Web.UI.Label

        LabelInstallUserTemplate = Me.__BuildControlLabelInstallUserTemplate()

        __parser.AddParsedSubObject(LabelInstallUserTemplate)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))


        Dim DropDownListInstallUserTemplate As TCAdmin.SDK.Web.UI.DropDownList

        DropDownListInstallUserTemplate = Me.__BuildControlDropDownListInstallUserTemplate()

        __parser.AddParsedSubObject(DropDownListInstallUserTemplate)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))


        Dim LabelInstallAdminTemplate As TCAdmin.SDK.Web.UI.Label

        LabelInstallAdminTemplate = Me.__BuildControlLabelInstallAdminTemplate()

        __parser.AddParsedSubObject(LabelInstallAdminTemplate)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))


        Dim DropDownListInstallAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList

        DropDownListInstallAdminTemplate = Me.__BuildControlDropDownListInstallAdminTemplate()

        __parser.AddParsedSubObject(DropDownListInstallAdminTemplate)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))


        Dim LabelReinstallUserTemplate As TCAdmin.SDK.Web.UI.Label

        LabelReinstallUserTemplate = Me.__BuildControlLabelReinstallUserTemplate()

        __parser.AddParsedSubObject(LabelReinstallUserTemplate)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))


        Dim DropDownListReinstallUserTemplate As TCAdmin.SDK.Web.UI.DropDownList

        DropDownListReinstallUserTemplate = Me.__BuildControlDropDownListReinstallUserTemplate()

        __parser.AddParsedSubObject(DropDownListReinstallUserTemplate)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td class=""FieldName"">" & vbCrLf & "                                "))


        Dim LabelReinstallAdminTemplate As TCAdmin.SDK.Web.UI.Label

        LabelReinstallAdminTemplate = Me.__BuildControlLabelReinstallAdminTemplate()

        __parser.AddParsedSubObject(LabelReinstallAdminTemplate)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td class=""FieldValue"">" & vbCrLf & "                                "))


        Dim DropDownListReinstallAdminTemplate As TCAdmin.SDK.Web.UI.DropDownList

        DropDownListReinstallAdminTemplate = Me.__BuildControlDropDownListReinstallAdminTemplate()

        __parser.AddParsedSubObject(DropDownListReinstallAdminTemplate)

        ' The last pair is followed by a resource-based literal instead of the inline row-ending
        ' literal used by the other pairs.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7380, 283, True))

        __BuildControlPageViewMailTemplates = ctl

    End Function

    ''' <summary>
    ''' Creates the switch for fast downloads. It has no Checked setting, so it starts unchecked.
    ''' </summary>
    Private Function __BuildControlCheckBoxEnableFastDownload() As TCAdmin.SDK.Web.UI.CheckBox
        Dim ctl As TCAdmin.SDK.Web.UI.CheckBox

        ctl = New TCAdmin.SDK.Web.UI.CheckBox

        Me.CheckBoxEnableFastDownload = ctl


        ctl.SkinID = "CheckBox"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "CheckBoxEnableFastDownload"


        ctl.Text = "Enable fast downloads"

        ctl.ToolTip = "Enable or disable fast downloads for this game."

        __BuildControlCheckBoxEnableFastDownload = ctl

    End Function

    ''' <summary>
    ''' Caption for the fast download root box. Here EnableViewState is set after the ID, but the
    ''' order of these two settings has no effect.
    ''' </summary>
    Private Function __BuildControlLabelFastDownloadRoot() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelFastDownloadRoot = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "LabelFastDownloadRoot"

        ctl.EnableViewState = False


        ctl.Text = "Relative Root Directory:"

        __BuildControlLabelFastDownloadRoot = ctl

    End Function

    ''' <summary>
    ''' Creates the box for the fast download root directory. It starts blank, and its tooltip says
    ''' to leave it blank when unsure.
    ''' </summary>
    Private Function __BuildControlTextBoxFastDownloadRoot() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctl As TCAdmin.SDK.Web.UI.TextBox

        ctl = New TCAdmin.SDK.Web.UI.TextBox

        Me.TextBoxFastDownloadRoot = ctl


        ctl.SkinID = "TextBox"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "TextBoxFastDownloadRoot"

        ctl.MaxLength = 255

        ctl.ToolTip = "The relative path to the root directory used for fast downloads. If you don't know what value to enter leave blank."

        __BuildControlTextBoxFastDownloadRoot = ctl

    End Function

    ''' <summary>
    ''' Caption for the fast download URL expression box.
    ''' </summary>
    Private Function __BuildControlLabelFastDownloadUrl() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelFastDownloadUrl = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "LabelFastDownloadUrl"

        ctl.EnableViewState = False


        ctl.Text = "Fast Download URL:"

        __BuildControlLabelFastDownloadUrl = ctl

    End Function

    ''' <summary>
    ''' Creates the box for the download URL expression.
    ''' </summary>
    Private Function __BuildControlTextBoxFastDownloadUrl() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctl As TCAdmin.SDK.Web.UI.TextBox

        ctl = New TCAdmin.SDK.Web.UI.TextBox

        Me.TextBoxFastDownloadUrl = ctl


        ctl.SkinID = "TextBox"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "TextBoxFastDownloadUrl"

        ' The box is prefilled with the $[FastDownloadBaseUrl] variable and a trailing slash, so a
        ' new entry starts from the base URL. For example, appending cstrike gives
        ' $[FastDownloadBaseUrl]/cstrike, which is the tooltip's example. Nothing here expands the
        ' variable; the box only holds the expression.
        ctl.Text = "$[FastDownloadBaseUrl]/"

        ctl.MaxLength = 255

        ctl.ToolTip = "The expression used to generate the download URL. Use the $[FastDownloadBaseUrl] variable. For example: $[FastDownloadBaseUrl]/cstrike"

        __BuildControlTextBoxFastDownloadUrl = ctl

    End Function

    ''' <summary>
    ''' Caption for the list of files to sync.
    ''' </summary>
    Private Function __BuildControlLabelFastDownloadFiles() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelFastDownloadFiles = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "LabelFastDownloadFiles"

        ctl.EnableViewState = False


        ctl.Text = "Files to Sync:"

        __BuildControlLabelFastDownloadFiles = ctl

    End Function

    ''' <summary>
    ''' Creates the box for the files to sync.
    ''' </summary>
    Private Function __BuildControlTextBoxFastDownloadFiles() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctl As TCAdmin.SDK.Web.UI.TextBox

        ctl = New TCAdmin.SDK.Web.UI.TextBox

        Me.TextBoxFastDownloadFiles = ctl


        ctl.SkinID = "TextBox"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "TextBoxFastDownloadFiles"

        ctl.ToolTip = "Enter the files that will be available for fast download. Wildcards are supported. If a relative path is specified it must be relative to the fast downloads root directory. You can specify more than one file or extension by separating with ';'. Use '-r' with relative paths to also match files in subfolders. For example cstrike/maps/* -r;*.txt"

        __BuildControlTextBoxFastDownloadFiles = ctl

    End Function

    ''' <summary>
    ''' Caption for the exclusion list.
    ''' </summary>
    Private Function __BuildControlLabelFastDownloadExcludeFiles() As TCAdmin.SDK.Web.UI.Label
        Dim ctl As TCAdmin.SDK.Web.UI.Label

        ctl = New TCAdmin.SDK.Web.UI.Label

        Me.LabelFastDownloadExcludeFiles = ctl


        ctl.SkinID = "Label"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "LabelFastDownloadExcludeFiles"

        ctl.EnableViewState = False


        ctl.Text = "Exclude Files:"

        __BuildControlLabelFastDownloadExcludeFiles = ctl

    End Function

    ''' <summary>
    ''' Creates the exclusion box. It also sets no MaxLength, and per its tooltip it takes
    ''' ';'-separated names, such as maps that are included by default.
    ''' </summary>
    Private Function __BuildControlTextBoxFastDownloadExcludeFiles() As TCAdmin.SDK.Web.UI.TextBox
        Dim ctl As TCAdmin.SDK.Web.UI.TextBox

        ctl = New TCAdmin.SDK.Web.UI.TextBox

        Me.TextBoxFastDownloadExcludeFiles = ctl


        ctl.SkinID = "TextBox"

        ctl.ApplyStyleSheetSkin(Page)

        ctl.ID = "TextBoxFastDownloadExcludeFiles"

        ctl.ToolTip = "Enter the files that will not be available for fast download separated by ';'. For example you can enter name of maps that are included by default."

        __BuildControlTextBoxFastDownloadExcludeFiles = ctl

    End Function

End Class
End Namespace
