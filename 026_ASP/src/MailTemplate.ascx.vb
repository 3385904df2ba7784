' Builds and renders a form for editing a mail template as a user control. The form holds the
' sender's name and address, To/CC/BCC address boxes with role pickers, a variables picker, a
' required subject, and a body split into HTML and plain-text panels. FrameworkInitialize attaches
' the shared string resource and then builds the control tree. Each child comes from its own
' builder method, most are stored in inherited fields, and all are added in a fixed order.
' Rendering goes through delegates that write literal table markup between children picked by
' index, so the add order and the render indexes must stay in step. An inline script tracks which
' input has focus for each instance and writes a value into a hidden language field.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    ''' <summary>
    ''' Form behaviour comes from the MailTemplate base type. The members here only create the
    ''' controls that the inherited fields point to and decide how those controls are laid out.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_mailtemplate_ascx
        Inherits Web.Base.MailTemplate

        ''' <summary>
        ''' Shared by every instance, so the string resource is read once per application domain
        ''' instead of once per control.
        ''' </summary>
        Private Shared _initialized As Boolean
        ''' <summary>
        ''' Holds the resource read by the first instance constructed. FrameworkInitialize points
        ''' each instance at it before rendering writes any slice of it.
        ''' </summary>
        Private Shared _stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Identifies where the control's markup lives, so ASP.NET resolves paths relative to
            ' the control from ~/Interface/Base/UserControls.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/MailTemplate.ascx"
            ' The flag is set only after the read returns. If ReadStringResource throws,
            ' _initialized stays False and the next instance tries the read again.
            If Not _initialized Then
                _stringResource = Me.ReadStringResource()
                _initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Gives a typed view of the request's profile. CType on a reference type throws
        ''' InvalidCastException if the configured profile is not a DefaultProfile.
        ''' </summary>
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off by-name wiring of lifecycle handlers. A method called
        ''' Page_Load is therefore not run automatically; handlers run only if they are attached
        ''' explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Casts the running HttpApplication to the site's global_asax type. The cast throws if the
        ''' application object is of any other type.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        ''' <summary>
        ''' Stores the block in the inherited RadScriptBlock1 field and hands its rendering to
        ''' __RenderRadScriptBlock1. The script text is written straight to the output instead of
        ''' coming from child controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As RadScriptBlock
            Dim scriptBlock As New RadScriptBlock()
            RadScriptBlock1 = scriptBlock
            scriptBlock.ID = "RadScriptBlock1"
            scriptBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadScriptBlock1))
            Return scriptBlock
        End Function

        ''' <summary>
        ''' Writes the inline script. Every global name is prefixed with this control's ClientID, so
        ''' two copies of the form on one page keep separate state. With ClientID "ctl00_Mail", the
        ''' variable becomes window.ctl00_MailCurrentFocus and the function becomes
        ''' ctl00_MailTextBoxFocus.
        ''' </summary>
        Private Sub __RenderRadScriptBlock1(writer As HtmlTextWriter, container As System.Web.UI.Control)
            writer.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    window.")
            writer.Write(Me.ClientID)
            ' Focus tracking starts on the subject box, so before the user clicks anything the
            ' stored id is TextBoxSubject's ClientID.
            writer.Write("CurrentFocus=""")
            writer.Write(TextBoxSubject.ClientID)
            writer.Write(""";" & vbCrLf & "    function ")
            writer.Write(Me.ClientID)
            ' Client-side components expose get_id(), while plain DOM elements only have an id
            ' property. The branch stores whichever one the sender offers, so the same focus
            ' function works for both kinds of input.
            writer.Write("TextBoxFocus(sender){" & vbCrLf & "        if(sender.get_id){" & vbCrLf & "            window.")
            writer.Write(Me.ClientID)
            writer.Write("CurrentFocus=sender.get_id();" & vbCrLf & "        }" & vbCrLf & "        else" & vbCrLf & "        window.")
            writer.Write(Me.ClientID)
            writer.Write("CurrentFocus=sender.id;" & vbCrLf & "    }" & vbCrLf & "    " & vbCrLf & "    function ")
            writer.Write(Me.ClientID)
            ' Writes a stored slice of the string resource straight to the output, interleaved
            ' with the ClientID. These bytes come from the resource read in the constructor, so
            ' SetStringResourcePointer must already have run in FrameworkInitialize.
            Me.WriteUTF8ResourceString(writer, 5359, 1133, True)
            writer.Write(Me.ClientID)
            Me.WriteUTF8ResourceString(writer, 6492, 605, True)
            ' The script ends inside a handler. The handler finds the hidden language field by its
            ' ClientID, stores the received text in it, and calls args.set_cancel(true) so the
            ' triggering command goes no further on the client.
            writer.Write(HiddenFieldCurrentLanguage.ClientID)
            writer.Write(""").value=text;" & vbCrLf & "            " & vbCrLf & "            //Cancel the further execution of the command" & vbCrLf & "            args.set_cancel(true);" & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelTemplateTitle() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            ' The new control goes into the inherited field before it is configured, so base-class
            ' code reaches it through LabelTemplateTitle. View state is off, so any title text
            ' must be assigned again on every request or the label renders empty after a postback.
            LabelTemplateTitle = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelTemplateTitle"
            label.EnableViewState = False
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTitleCell() As HtmlTableCell
            ' A single cell spanning four columns, matching the name/value/name/value layout of
            ' the address rows and the one-plus-three layout of the rows written at render time.
            Dim cell As New HtmlTableCell("td")
            cell.ColSpan = 4
            DirectCast(cell, IAttributeAccessor).SetAttribute("class", "Centered")
            DirectCast(cell, IAttributeAccessor).SetAttribute("style", "padding: 10px;")
            ' Children are added through IParserAccessor in reading order: a whitespace literal,
            ' the title label, then another literal.
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Dim label As TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTemplateTitle()
            parser.AddParsedSubObject(label)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTitleCells(cells As HtmlTableCellCollection)
            Dim cell As HtmlTableCell = __BuildControlTitleCell()
            cells.Add(cell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRTitle() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRTitle = row
            ' The row starts hidden, and a hidden HtmlTableRow renders nothing, so the title
            ' appears only after code sets TRTitle.Visible to True.
            row.Visible = False
            row.ID = "TRTitle"
            __BuildControlTitleCells(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFromName() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelFromName = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelFromName"
            label.EnableViewState = False
            ' The doubled quotes are Visual Basic escapes. The label shows the word From in
            ' quotation marks, followed by Name:.
            label.Text = """From"" Name:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFromName() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFromName = textBox
            ' SkinID must be set before ApplyStyleSheetSkin, because that call picks the skin by
            ' the current SkinID. The same order is used in every skinned builder here.
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxFromName"
            textBox.ToolTip = "The name shown in the 'from' mail header. Leave blank to use the default value."
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelFromEmail() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelFromEmail = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelFromEmail"
            label.EnableViewState = False
            label.Text = """From"" Email:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxFromEmail() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFromEmail = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxFromEmail"
            textBox.ToolTip = "The email shown in the 'from' mail header. Leave blank to use the default value."
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidatorFromEmailValid() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
            ' ControlToValidate names the text box by its ID, which must match TextBoxFromEmail
            ' inside the same naming container. An empty box passes, because regular expression
            ' validators skip empty input; this fits the "leave blank" tooltip.
            Dim validator As New TCAdmin.SDK.Web.UI.RegularExpressionValidator()
            RegularExpressionValidatorFromEmailValid = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RegularExpressionValidatorFromEmailValid"
            validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            validator.ErrorMessage = "The e-mail address is not valid."
            validator.ValidationExpression = "^[\w\.\-\+]+@[a-zA-Z0-9\-]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,10}){1,2}$"
            validator.ControlToValidate = "TextBoxFromEmail"
            ' The group name is shared with the subject validator. Only a button or a Validate
            ' call using the "MailTemplate" group runs both checks.
            validator.ValidationGroup = "MailTemplate"
            ' When the check fails on the client, focus moves to the From e-mail box.
            validator.SetFocusOnError = True
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelToEmails() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelToEmails = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelToEmails"
            label.EnableViewState = False
            label.Text = "To Emails:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxToEmails() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxToEmails = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxToEmails"
            textBox.ToolTip = "A list of emails separated by '<b>;</b>' where a copy of the message will be sent."
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelToRoles() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelToRoles = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelToRoles"
            label.EnableViewState = False
            label.Text = "To Roles:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRolesTo() As interface_base_usercontrols_objectselection_roles_ascx
            ' The roles picker is created in code rather than parsed from markup.
            ' InitializeAsUserControl gives it its page before its properties are set.
            Dim roles As New interface_base_usercontrols_objectselection_roles_ascx()
            RolesTo = roles
            roles.InitializeAsUserControl(Me.Page)
            roles.ID = "RolesTo"
            ' The properties are set through the Web.Base.Roles2 type. The ";" separator matches
            ' the separator the tooltips give for the e-mail text boxes.
            DirectCast(roles, Web.Base.Roles2).AutoCompleteSeparator = ";"
            DirectCast(roles, Web.Base.Roles2).AutoDataBind = False
            DirectCast(roles, Web.Base.Roles2).ToolTip = "A list of roles separated by '<b>;</b>' where a copy of the message will be sent."
            Return roles
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxToRolesDontSave() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            ' Starts hidden and renders nothing until code sets Visible to True. The CC and BCC
            ' checkboxes follow the same rule.
            CheckBoxToRolesDontSave = checkBox
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxToRolesDontSave"
            checkBox.Text = "Don't save notification"
            checkBox.ToolTip = "If checked, the email will not be saved as an email notification."
            checkBox.Visible = False
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCcEmails() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelCcEmails = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelCcEmails"
            label.EnableViewState = False
            label.Text = "CC Emails:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxCcEmails() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxCcEmails = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxCcEmails"
            textBox.ToolTip = "A list of emails separated by '<b>;</b>' where a copy of the message will be sent."
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelCcRoles() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelCcRoles = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelCcRoles"
            label.EnableViewState = False
            label.Text = "CC Roles:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRolesCc() As interface_base_usercontrols_objectselection_roles_ascx
            Dim roles As New interface_base_usercontrols_objectselection_roles_ascx()
            ' Configured the same way as RolesTo. Only the ID and the field it is stored in
            ' differ.
            RolesCc = roles
            roles.InitializeAsUserControl(Me.Page)
            roles.ID = "RolesCc"
            DirectCast(roles, Web.Base.Roles2).AutoCompleteSeparator = ";"
            DirectCast(roles, Web.Base.Roles2).AutoDataBind = False
            DirectCast(roles, Web.Base.Roles2).ToolTip = "A list of roles separated by '<b>;</b>' where a copy of the message will be sent."
            Return roles
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxCcRolesDontSave() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxCcRolesDontSave = checkBox
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxCcRolesDontSave"
            checkBox.Text = "Don't save notification"
            checkBox.ToolTip = "If checked, the email will not be saved as an email notification."
            checkBox.Visible = False
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelBccEmails() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelBccEmails = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelBccEmails"
            label.EnableViewState = False
            label.Text = "BCC Emails:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxBccEmails() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxBccEmails = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxBccEmails"
            textBox.ToolTip = "A list of emails separated by '<b>;</b>' where a copy of the message will be sent."
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelBccRoles() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelBccRoles = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelBccRoles"
            label.EnableViewState = False
            label.Text = "BCC Roles:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRolesBcc() As interface_base_usercontrols_objectselection_roles_ascx
            Dim roles As New interface_base_usercontrols_objectselection_roles_ascx()
            ' Third picker with the same settings. The three pickers differ only in ID and field.
            RolesBcc = roles
            roles.InitializeAsUserControl(Me.Page)
            roles.ID = "RolesBcc"
            DirectCast(roles, Web.Base.Roles2).AutoCompleteSeparator = ";"
            DirectCast(roles, Web.Base.Roles2).AutoDataBind = False
            DirectCast(roles, Web.Base.Roles2).ToolTip = "A list of roles separated by '<b>;</b>' where a copy of the message will be sent."
            Return roles
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxBccRolesDontSave() As TCAdmin.SDK.Web.UI.CheckBox
            Dim checkBox As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxBccRolesDontSave = checkBox
            checkBox.ApplyStyleSheetSkin(Me.Page)
            checkBox.ID = "CheckBoxBccRolesDontSave"
            checkBox.Text = "Don't save notification"
            checkBox.ToolTip = "If checked, the email will not be saved as an email notification."
            checkBox.Visible = False
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPlaceHolderMessageTo() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim placeHolder As New TCAdmin.SDK.Web.UI.PlaceHolder()
            PlaceHolderMessageTo = placeHolder
            placeHolder.ID = "PlaceHolderMessageTo"
            Dim parser As IParserAccessor = placeHolder
            ' The literal text supplies the tr and td markup, with controls added between literals
            ' in reading order. Moving a builder call therefore moves its control into a different
            ' cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelFromName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlTextBoxFromName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelFromEmail())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlTextBoxFromEmail())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div class=""Validator"">"))
            ' The validator sits in a Validator div right after the From e-mail box, in the fourth
            ' cell of the From row.
            parser.AddParsedSubObject(__BuildControlRegularExpressionValidatorFromEmailValid())
            parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelToEmails())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlTextBoxToEmails())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelToRoles())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            ' The picker and its hidden "don't save" checkbox share the fourth cell of the To row.
            ' The CC and BCC rows below repeat this pattern.
            parser.AddParsedSubObject(__BuildControlRolesTo())
            parser.AddParsedSubObject(__BuildControlCheckBoxToRolesDontSave())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelCcEmails())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlTextBoxCcEmails())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelCcRoles())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlRolesCc())
            parser.AddParsedSubObject(__BuildControlCheckBoxCcRolesDontSave())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelBccEmails())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlTextBoxBccEmails())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlLabelBccRoles())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            parser.AddParsedSubObject(__BuildControlRolesBcc())
            parser.AddParsedSubObject(__BuildControlCheckBoxBccRolesDontSave())
            ' The closing literal ends the BCC row. The enclosing table element is not written
            ' here.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf))
            Return placeHolder
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelInsertVariable() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelInsertVariable = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelInsertVariable"
            label.EnableViewState = False
            label.Text = "Variables:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlVariables1() As interface_base_usercontrols_objectselection_variables_ascx
            ' Created in code like the role pickers. The tooltip is set through the
            ' Web.Base.Variables type.
            Dim variables As New interface_base_usercontrols_objectselection_variables_ascx()
            Variables1 = variables
            variables.InitializeAsUserControl(Me.Page)
            variables.ID = "Variables1"
            DirectCast(variables, Web.Base.Variables).ToolTip = "The variables available for this template."
            Return variables
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHyperLinkInsertTemplate() As TCAdmin.SDK.Web.UI.HyperLink
            ' A command-styled link whose only content is the "[ Insert ]" literal. No URL or
            ' click handler is assigned in this builder.
            Dim hyperLink As New TCAdmin.SDK.Web.UI.HyperLink()
            HyperLinkInsertTemplate = hyperLink
            hyperLink.SkinID = "HyperLinkCommand"
            hyperLink.ApplyStyleSheetSkin(Me.Page)
            hyperLink.ID = "HyperLinkInsertTemplate"
            Dim parser As IParserAccessor = hyperLink
            parser.AddParsedSubObject(New LiteralControl("[ Insert ]"))
            Return hyperLink
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelSubject() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelSubject = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelSubject"
            label.EnableViewState = False
            label.Text = "Subject:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxSubject() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            ' Its ClientID is the initial value of the script's focus variable, so renaming or
            ' removing this box changes what the script starts from.
            TextBoxSubject = textBox
            textBox.SkinID = "TextBox"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxSubject"
            textBox.ToolTip = "The template's subject. It can contain variables from the list above."
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidatorSubject() As TCAdmin.SDK.Web.UI.RequiredFieldValidator
            ' A required field validator trims the value before comparing it with the empty
            ' initial value. A subject made only of spaces fails just like an empty one.
            Dim validator As New TCAdmin.SDK.Web.UI.RequiredFieldValidator()
            RequiredFieldValidatorSubject = validator
            validator.ApplyStyleSheetSkin(Me.Page)
            validator.ID = "RequiredFieldValidatorSubject"
            validator.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            validator.ControlToValidate = "TextBoxSubject"
            validator.ValidationGroup = "MailTemplate"
            validator.ErrorMessage = "The template's subject is required."
            validator.SetFocusOnError = True
            Return validator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelBody() As TCAdmin.SDK.Web.UI.Label
            Dim label As New TCAdmin.SDK.Web.UI.Label()
            LabelBody = label
            label.SkinID = "Label"
            label.ApplyStyleSheetSkin(Me.Page)
            label.ID = "LabelBody"
            label.EnableViewState = False
            label.Text = "Body:"
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHiddenFieldCurrentLanguage() As TCAdmin.SDK.Web.UI.HiddenField
            ' Starts with no value. The script block fills it on the client by looking the field
            ' up by ClientID, and the value travels back with the next postback.
            Dim hiddenField As New TCAdmin.SDK.Web.UI.HiddenField()
            HiddenFieldCurrentLanguage = hiddenField
            hiddenField.ID = "HiddenFieldCurrentLanguage"
            Return hiddenField
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImageManagerConfiguration() As ImageManagerDialogConfiguration
            ' Upload, view and delete each get the same single folder,
            ' ~/Uploads/MailTemplateFiles, so the image dialog works within that one location.
            Dim configuration As New ImageManagerDialogConfiguration()
            configuration.UploadPaths = New String() {"~/Uploads/MailTemplateFiles"}
            configuration.ViewPaths = New String() {"~/Uploads/MailTemplateFiles"}
            configuration.DeletePaths = New String() {"~/Uploads/MailTemplateFiles"}
            configuration.EnableImageEditor = True
            ' The image editor is enabled, and files saved from it are named with the "_edited"
            ' suffix.
            configuration.ImageEditorFileSuffix = "_edited"
            Return configuration
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDocumentManagerConfiguration() As FileManagerDialogConfiguration
            ' The document dialog uses the same single folder as the image dialog but has no image
            ' editor.
            Dim configuration As New FileManagerDialogConfiguration()
            configuration.UploadPaths = New String() {"~/Uploads/MailTemplateFiles"}
            configuration.ViewPaths = New String() {"~/Uploads/MailTemplateFiles"}
            configuration.DeletePaths = New String() {"~/Uploads/MailTemplateFiles"}
            Return configuration
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLanguageGerman() As EditorDropDownItem
            ' Each item pairs a display name with a two-letter code in Value. Six items are built:
            ' German, English, Spanish, French, Italian, Portuguese.
            Dim item As New EditorDropDownItem()
            item.Name = "Deutsch"
            item.Value = "de"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLanguageEnglish() As EditorDropDownItem
            Dim item As New EditorDropDownItem()
            item.Name = "English"
            item.Value = "en"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLanguageSpanish() As EditorDropDownItem
            Dim item As New EditorDropDownItem()
            item.Name = "Español"
            item.Value = "es"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLanguageFrench() As EditorDropDownItem
            Dim item As New EditorDropDownItem()
            item.Name = "Français"
            item.Value = "fr"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLanguageItalian() As EditorDropDownItem
            Dim item As New EditorDropDownItem()
            item.Name = "Italiano"
            item.Value = "it"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLanguagePortuguese() As EditorDropDownItem
            Dim item As New EditorDropDownItem()
            item.Name = "Português"
            item.Value = "pt"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlLanguageItems(items As EditorDropDownItemCollection)
            ' The order of the Add calls is the order the languages appear in the dropdown.
            items.Add(__BuildControlLanguageGerman())
            items.Add(__BuildControlLanguageEnglish())
            items.Add(__BuildControlLanguageSpanish())
            items.Add(__BuildControlLanguageFrench())
            items.Add(__BuildControlLanguageItalian())
            items.Add(__BuildControlLanguagePortuguese())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpellCheckLanguage() As EditorDropDown
            ' The dropdown is hidden but still gets its six items, so showing it only needs
            ' Visible set to True.
            Dim dropDown As New EditorDropDown()
            dropDown.Name = "SpellCheckLanguage"
            dropDown.Text = "Language"
            dropDown.Visible = False
            __BuildControlLanguageItems(dropDown.Items)
            Return dropDown
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolAjaxSpellCheck() As EditorTool
            ' The spell-check tool is hidden as well, so neither spell-check entry renders, though
            ' both stay in the tool collection.
            Dim tool As New EditorTool()
            tool.Name = "AjaxSpellCheck"
            tool.Text = "Spell Checker"
            tool.Visible = False
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolBold() As EditorTool
            ' A tool is identified only by its Name, which selects the editor's built-in command
            ' of that name. The other single-name builders work the same way.
            Dim tool As New EditorTool()
            tool.Name = "Bold"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolItalic() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Italic"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolUnderline() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Underline"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolStrikeThrough() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "StrikeThrough"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSeparator1() As EditorSeparator
            ' A separator draws a divider between subsets of tools inside a group.
            Dim separator As New EditorSeparator()
            Return separator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolJustifyLeft() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "JustifyLeft"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolJustifyCenter() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "JustifyCenter"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolJustifyRight() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "JustifyRight"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolJustifyFull() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "JustifyFull"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolJustifyNone() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "JustifyNone"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSeparator2() As EditorSeparator
            Dim separator As New EditorSeparator()
            Return separator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolIndent() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Indent"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolOutdent() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Outdent"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolInsertOrderedList() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "InsertOrderedList"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolInsertUnorderedList() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "InsertUnorderedList"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSeparator3() As EditorSeparator
            Dim separator As New EditorSeparator()
            Return separator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolForeColor() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "ForeColor"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolBackColor() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "BackColor"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlFormattingTools(tools As EditorToolBaseCollection)
            ' Add order is toolbar order. The 20 entries are: the two hidden spell-check entries,
            ' four text styles, a separator, five alignment tools, a separator, indent, outdent
            ' and two list tools, a separator, then foreground and background colour.
            tools.Add(__BuildControlSpellCheckLanguage())
            tools.Add(__BuildControlToolAjaxSpellCheck())
            tools.Add(__BuildControlToolBold())
            tools.Add(__BuildControlToolItalic())
            tools.Add(__BuildControlToolUnderline())
            tools.Add(__BuildControlToolStrikeThrough())
            tools.Add(__BuildControlSeparator1())
            tools.Add(__BuildControlToolJustifyLeft())
            tools.Add(__BuildControlToolJustifyCenter())
            tools.Add(__BuildControlToolJustifyRight())
            tools.Add(__BuildControlToolJustifyFull())
            tools.Add(__BuildControlToolJustifyNone())
            tools.Add(__BuildControlSeparator2())
            tools.Add(__BuildControlToolIndent())
            tools.Add(__BuildControlToolOutdent())
            tools.Add(__BuildControlToolInsertOrderedList())
            tools.Add(__BuildControlToolInsertUnorderedList())
            tools.Add(__BuildControlSeparator3())
            tools.Add(__BuildControlToolForeColor())
            tools.Add(__BuildControlToolBackColor())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlFormattingGroup() As EditorToolGroup
            ' The group wraps one tool collection. __BuildControlToolGroups places each group as a
            ' separate block on the editor's toolbar.
            Dim group As New EditorToolGroup()
            __BuildControlFormattingTools(group.Tools)
            Return group
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolUndo() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Undo"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolRedo() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Redo"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlHistoryTools(tools As EditorToolBaseCollection)
            ' Undo and redo form a two-tool group of their own.
            tools.Add(__BuildControlToolUndo())
            tools.Add(__BuildControlToolRedo())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHistoryGroup() As EditorToolGroup
            Dim group As New EditorToolGroup()
            __BuildControlHistoryTools(group.Tools)
            Return group
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolFormatBlock() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "FormatBlock"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolFontName() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "FontName"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolFontSize() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "FontSize"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlFontTools(tools As EditorToolBaseCollection)
            ' Block format, font name and font size, in that order.
            tools.Add(__BuildControlToolFormatBlock())
            tools.Add(__BuildControlToolFontName())
            tools.Add(__BuildControlToolFontSize())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlFontGroup() As EditorToolGroup
            Dim group As New EditorToolGroup()
            __BuildControlFontTools(group.Tools)
            Return group
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolInsertTable() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "InsertTable"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolInsertHorizontalRule() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "InsertHorizontalRule"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolImageManager() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "ImageManager"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolDocumentManager() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "DocumentManager"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolLinkManager() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "LinkManager"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolUnlink() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Unlink"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSeparator4() As EditorSeparator
            Dim separator As New EditorSeparator()
            Return separator
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolCut() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Cut"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolCopy() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Copy"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolPaste() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "Paste"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlToolPasteFromWord() As EditorTool
            Dim tool As New EditorTool()
            tool.Name = "PasteFromWord"
            Return tool
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlInsertTools(tools As EditorToolBaseCollection)
            ' Eleven entries, including one separator. The ImageManager and DocumentManager tools
            ' open dialogs that use the configurations assigned to the editor in
            ' __BuildControlRadEditorHtmlBody.
            tools.Add(__BuildControlToolInsertTable())
            tools.Add(__BuildControlToolInsertHorizontalRule())
            tools.Add(__BuildControlToolImageManager())
            tools.Add(__BuildControlToolDocumentManager())
            tools.Add(__BuildControlToolLinkManager())
            tools.Add(__BuildControlToolUnlink())
            tools.Add(__BuildControlSeparator4())
            tools.Add(__BuildControlToolCut())
            tools.Add(__BuildControlToolCopy())
            tools.Add(__BuildControlToolPaste())
            tools.Add(__BuildControlToolPasteFromWord())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlInsertGroup() As EditorToolGroup
            Dim group As New EditorToolGroup()
            __BuildControlInsertTools(group.Tools)
            Return group
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlToolGroups(groups As EditorToolGroupCollection)
            ' The four groups are added in display order: formatting, history, font, insert.
            groups.Add(__BuildControlFormattingGroup())
            groups.Add(__BuildControlHistoryGroup())
            groups.Add(__BuildControlFontGroup())
            groups.Add(__BuildControlInsertGroup())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadEditorHtmlBody() As RadEditor
            Dim editor As New RadEditor()
            ' Ties the editor to this user control even though the panel item's template creates
            ' it, not __BuildControlTree.
            editor.TemplateControl = Me
            editor.ApplyStyleSheetSkin(Me.Page)
            editor.ID = "RadEditorHtmlBody"
            ' Fills the panel width at a fixed 250-pixel height. With resizing off, the editor
            ' stays inside the 315-pixel panel bar.
            editor.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            editor.Height = New System.Web.UI.WebControls.Unit(250.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' Stylesheet applied to the editing area, not to the page around the editor.
            editor.ContentAreaCssFile = "~/Interface/Base/Styles/EditorContentArea.css"
            editor.EnableResize = False
            ' The dialog configurations are assigned before the tools that open them are added.
            editor.ImageManager = __BuildControlImageManagerConfiguration()
            editor.DocumentManager = __BuildControlDocumentManagerConfiguration()
            __BuildControlToolGroups(editor.Tools)
            Return editor
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlHtmlBodyTemplate(container As System.Web.UI.Control)
            ' Called through the item template with the panel item's container. The editor is
            ' created at that point, and no field is assigned, so code reaches it through the
            ' panel item rather than an inherited field.
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Dim editor As RadEditor = __BuildControlRadEditorHtmlBody()
            parser.AddParsedSubObject(editor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHtmlBodyItem() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me.Page)
            ' CompiledTemplateBuilder wraps the delegate as an ITemplate. Each instantiation
            ' builds a fresh editor in the container it is given.
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlHtmlBodyTemplate))
            item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlHtmlFormatItems(items As RadPanelItemCollection)
            items.Add(__BuildControlHtmlBodyItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlHtmlFormatItem() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me.Page)
            item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            item.Text = "HTML Format"
            ' The HTML panel starts expanded. In FullExpandedItem mode the expanded item takes the
            ' panel bar's remaining height.
            item.Expanded = True
            item.ToolTip = "Leave the HTML template blank to always send the email message in plain text. Enter both templates if you want the email client to determine which format to use."
            __BuildControlHtmlFormatItems(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxTextBody() As TCAdmin.SDK.Web.UI.TextBox
            Dim textBox As New TCAdmin.SDK.Web.UI.TextBox()
            ' Created inside a panel item template, like the editor, and ties the text box to this
            ' control. No field is assigned, so it is reached through the panel item.
            textBox.TemplateControl = Me
            textBox.SkinID = "TextArea"
            textBox.ApplyStyleSheetSkin(Me.Page)
            textBox.ID = "TextBoxTextBody"
            ' Multi-line box at a fixed 500 by 250 pixels, the same height as the HTML editor.
            textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            textBox.Width = New System.Web.UI.WebControls.Unit(500.0, System.Web.UI.WebControls.UnitType.Pixel)
            textBox.Height = New System.Web.UI.WebControls.Unit(250.0, System.Web.UI.WebControls.UnitType.Pixel)
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTextBodyTemplate(container As System.Web.UI.Control)
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Dim textBox As TCAdmin.SDK.Web.UI.TextBox = __BuildControlTextBoxTextBody()
            parser.AddParsedSubObject(textBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBodyItem() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me.Page)
            ' Same template pattern as the HTML item. The plain-text box is built only when this
            ' item's template is instantiated.
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlTextBodyTemplate))
            item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTextFormatItems(items As RadPanelItemCollection)
            items.Add(__BuildControlTextBodyItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextFormatItem() As RadPanelItem
            Dim item As New RadPanelItem()
            item.ApplyStyleSheetSkin(Me.Page)
            item.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            ' Not marked as expanded, so on first render only the HTML panel is open.
            item.Text = "Plain Text Format"
            item.ToolTip = "Leave the text template blank to always send the email message in HTML. Enter both templates if you want the email client to determine which format to use."
            __BuildControlTextFormatItems(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlPanelItems(items As RadPanelItemCollection)
            ' HTML first, then plain text. Add order is display order in the panel bar.
            items.Add(__BuildControlHtmlFormatItem())
            items.Add(__BuildControlTextFormatItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadPanelBarBodyTemplate() As RadPanelBar
            Dim panelBar As New RadPanelBar()
            ' Stored in the inherited field, unlike the body controls inside it.
            RadPanelBarBodyTemplate = panelBar
            panelBar.SkinID = "RadPanelBar"
            panelBar.ApplyStyleSheetSkin(Me.Page)
            panelBar.ID = "RadPanelBarBodyTemplate"
            ' 600 by 315 pixels. FullExpandedItem lets the open item use the space left after the
            ' headers; the 250-pixel body fits inside that space.
            panelBar.Width = New System.Web.UI.WebControls.Unit(600.0, System.Web.UI.WebControls.UnitType.Pixel)
            panelBar.Height = New System.Web.UI.WebControls.Unit(315.0, System.Web.UI.WebControls.UnitType.Pixel)
            panelBar.ExpandMode = PanelBarExpandMode.FullExpandedItem
            __BuildControlPanelItems(panelBar.Items)
            Return panelBar
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(control As interface_base_usercontrols_mailtemplate_ascx)
            ' Adds twelve top-level children in a fixed order: 0 script block, 1 title row, 2
            ' address placeholder, 3 variables label, 4 variables picker, 5 insert link, 6 subject
            ' label, 7 subject box, 8 subject validator, 9 body label, 10 language hidden field,
            ' 11 panel bar. __RenderControlTree reads them by these indexes.
            Dim scriptBlock As RadScriptBlock = __BuildControlRadScriptBlock1()
            Dim parser As IParserAccessor = control
            parser.AddParsedSubObject(scriptBlock)
            parser.AddParsedSubObject(__BuildControlTRTitle())
            parser.AddParsedSubObject(__BuildControlPlaceHolderMessageTo())
            parser.AddParsedSubObject(__BuildControlLabelInsertVariable())
            parser.AddParsedSubObject(__BuildControlVariables1())
            parser.AddParsedSubObject(__BuildControlHyperLinkInsertTemplate())
            parser.AddParsedSubObject(__BuildControlLabelSubject())
            parser.AddParsedSubObject(__BuildControlTextBoxSubject())
            parser.AddParsedSubObject(__BuildControlRequiredFieldValidatorSubject())
            parser.AddParsedSubObject(__BuildControlLabelBody())
            parser.AddParsedSubObject(__BuildControlHiddenFieldCurrentLanguage())
            parser.AddParsedSubObject(__BuildControlRadPanelBarBodyTemplate())
            ' Replaces default child rendering. The children stay in Controls for events, view
            ' state and lookup, but the markup around them comes from the delegate.
            control.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderControlTree))
        End Sub

        ''' <summary>
        ''' Renders each child by index, with fixed markup between them. Adding, removing or
        ''' reordering a child in __BuildControlTree shifts the indexes. That puts controls in the
        ''' wrong cells, or throws if fewer than twelve children exist.
        ''' </summary>
        Private Sub __RenderControlTree(writer As HtmlTextWriter, container As System.Web.UI.Control)
            container.Controls(0).RenderControl(writer)
            writer.Write("   " & vbCrLf)
            ' The opening table tag is written only in design mode. At run time the rows are
            ' written bare and belong inside a table supplied by whatever contains the control.
            If Me.DesignMode Then
                writer.Write(vbCrLf & "<table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf)
            End If
            container.Controls(1).RenderControl(writer)
            writer.Write(vbCrLf)
            container.Controls(2).RenderControl(writer)
            writer.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            ' Variables row: the label goes in the name cell, and the picker and insert link share
            ' a value cell spanning three columns, for four columns in total.
            container.Controls(3).RenderControl(writer)
            writer.Write(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"" colspan=""3"">" & vbCrLf & "            ")
            container.Controls(4).RenderControl(writer)
            writer.Write(vbCrLf & "            ")
            container.Controls(5).RenderControl(writer)
            writer.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            ' Subject row. The validator at index 8 goes in a Validator div after the subject box
            ' at index 7.
            container.Controls(6).RenderControl(writer)
            writer.Write(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"" colspan=""3"">" & vbCrLf & "            ")
            container.Controls(7).RenderControl(writer)
            writer.Write(vbCrLf & "            <div class=""Validator"">")
            container.Controls(8).RenderControl(writer)
            writer.Write("</div>" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            ")
            ' Body row, using the "FieldName Top" class on its name cell. The hidden field and the
            ' panel bar share the value cell; the hidden field shows nothing visible.
            container.Controls(9).RenderControl(writer)
            writer.Write(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"" colspan=""3"">" & vbCrLf & "            ")
            container.Controls(10).RenderControl(writer)
            writer.Write(vbCrLf & "            ")
            container.Controls(11).RenderControl(writer)
            writer.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf)
            ' Closes the design-mode table, pairing with the opening tag written above.
            If Me.DesignMode Then
                writer.Write(vbCrLf & "</table>" & vbCrLf)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The order matters: base initialization first, then the resource pointer, then the
            ' tree. The pointer must be in place before render delegates write resource slices,
            ' and the tree supplies the children those delegates index.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(_stringResource, 0)
            __BuildControlTree(Me)
        End Sub

    End Class
End Namespace
