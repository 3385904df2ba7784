' Builds the control tree for a mass-messaging form. The form has a message-type picker that posts
' back, sender name and address fields with an address check, four delivery checkboxes, and two
' numeric fields for batch size and delay, all laid out inside one panel with HTML literals
' between them. FrameworkInitialize sets the shared string resource pointer and then calls
' __BuildControlTree. That creates the panel, whose builder calls each per-control builder in
' render order and appends the results. Each builder also stores its control in a same-named
' member, where page logic can read and change it. The string resource is read by the first
' constructor and kept in shared fields for all later instances.
Namespace ASP
    ''' <summary>
    ''' The class adds only the construction of the form's markup and controls; any handling of what
    ''' the user selects or submits comes from Web.Base.MassEmail1.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_base_usercontrols_massemail_ascx
        Inherits Web.Base.MassEmail1

        ''' <summary>
        ''' Both fields are Shared, so every instance of this control sees the same flag and the
        ''' same resource object; the flag makes the resource read happen once rather than per
        ''' request.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            ' The virtual path is set on each instance because it is an instance property, while
            ' the string resource below is loaded only when the shared flag is still False.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/MassEmail.ascx"
            If Not __initialized Then
                ' The flag is set only after the read returns, so if ReadStringResource throws, a
                ' later constructor tries again instead of leaving a Nothing resource marked as
                ' loaded.
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException if the current profile is not a
                ' DefaultProfile, so this property is only usable when the site uses that profile
                ' type.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False turns off automatic wiring of handlers by name such as
                ' Page_Load, so any event handling for this control has to be attached explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' Like Profile, this cast fails at runtime unless the running application object
                ' is the global_asax type.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            ' The nested user control is stored in TabToolBar1 before it is initialized, and
            ' InitializeAsUserControl with this page lets it build its own children before it is
            ' added to the panel.
            Dim control As New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "TabToolBar1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelEmailType() As TCAdmin.SDK.Web.UI.Label
            ' Every skinned builder follows the same order: SkinID, then ApplyStyleSheetSkin, then
            ' explicit properties, so values such as Text set afterwards take precedence over skin
            ' values; setting SkinID after ApplyStyleSheetSkin would not apply that skin.
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelEmailType = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelEmailType"
            control.Text = "Type:"
            ' With view state off, the label text is re-set to "Type:" by this builder on every
            ' request, and any runtime change the page makes to it is not kept across postbacks.
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = ""
            item.Text = ""
            item.Selected = True
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control4() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "user"
            item.Text = "Users"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control5() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "service"
            item.Text = "Game/Voice Services"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control6() As System.Web.UI.WebControls.ListItem
            Dim item As New System.Web.UI.WebControls.ListItem()
            item.Value = "teamspeak"
            item.Text = "Teamspeak"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim emptyItem As System.Web.UI.WebControls.ListItem = __BuildControl__control3()
            __ctrl.Add(emptyItem)
            Dim userItem As System.Web.UI.WebControls.ListItem = __BuildControl__control4()
            __ctrl.Add(userItem)
            Dim serviceItem As System.Web.UI.WebControls.ListItem = __BuildControl__control5()
            __ctrl.Add(serviceItem)
            Dim teamspeakItem As System.Web.UI.WebControls.ListItem = __BuildControl__control6()
            __ctrl.Add(teamspeakItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDropDownListEmailType() As TCAdmin.SDK.Web.UI.DropDownList
            Dim control As New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListEmailType = control
            control.SkinID = "DropDownList"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "DropDownListEmailType"
            control.ToolTip = "Select the type of message to send."
            ' AutoPostBack makes the browser submit the form as soon as the type changes, giving
            ' server code a chance to rebuild the type-specific part of the form before the rest
            ' is filled in.
            control.AutoPostBack = True
            __BuildControl__control2(control.Items)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderMailer() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim control As New TCAdmin.SDK.Web.UI.PlaceHolder()
            ' This placeholder renders nothing itself; it sits between the type row and the sender
            ' rows, so whatever controls are later added into PlaceHolderMailer appear at exactly
            ' that point.
            PlaceHolderMailer = control
            control.ID = "PlaceHolderMailer"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelFromName() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelFromName = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelFromName"
            control.EnableViewState = False
            control.Text = "From:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTextBoxFromName() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFromName = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxFromName"
            ' The tooltip tells users that a blank value falls back to a default; this builder
            ' sets no default text, so an empty box is the normal starting state.
            control.ToolTip = "The name shown in the 'from' mail header. Leave blank to use the default value."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTextBoxFromEmail() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxFromEmail = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxFromEmail"
            control.ToolTip = "The email shown in the 'from' mail header. Leave blank to use the default value."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlRegularExpressionValidatorFromEmailValid() As TCAdmin.SDK.Web.UI.RegularExpressionValidator
            Dim control As New TCAdmin.SDK.Web.UI.RegularExpressionValidator()
            RegularExpressionValidatorFromEmailValid = control
            ' No SkinID is set here, so ApplyStyleSheetSkin applies only the theme's default skin
            ' for validators, if the theme defines one.
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "RegularExpressionValidatorFromEmailValid"
            control.Display = System.Web.UI.WebControls.ValidatorDisplay.Dynamic
            control.ErrorMessage = "The e-mail address is not valid."
            control.ValidationExpression = "^[\w\.\-]+@[a-zA-Z0-9\-\+]+(\.[a-zA-Z0-9\-]{1,})*(\.[a-zA-Z]{2,4}){1,2}$"
            ' This must match the ID string given to the from-address box; if either is renamed
            ' alone, the validator cannot find its target. A RegularExpressionValidator does not
            ' flag an empty box, which fits the leave-blank-for-default behaviour.
            control.ControlToValidate = "TextBoxFromEmail"
            ' The check runs only when validation is triggered for the "MailTemplate" group, for
            ' example by a button in that group; controls in other groups or without a group do
            ' not run it.
            control.ValidationGroup = "MailTemplate"
            control.SetFocusOnError = True
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPlaceHolderMailTemplate() As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim control As New TCAdmin.SDK.Web.UI.PlaceHolder()
            ' Like PlaceHolderMailer, this placeholder marks the position, after the sender rows
            ' and before the checkbox rows, where later-added template controls will render.
            PlaceHolderMailTemplate = control
            control.ID = "PlaceHolderMailTemplate"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCheckBoxOnePerUser() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            ' All four checkboxes follow the same pattern and start unchecked, since no builder
            ' sets Checked; their text and tooltips describe the delivery options that page logic
            ' reads.
            CheckBoxOnePerUser = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxOnePerUser"
            control.Text = "One message per user"
            control.ToolTip = "If checked, the user will only receive one email and notification even if he has more than one service that meets the specified criteria."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCheckBoxSendSubUsers() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxSendSubUsers = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxSendSubUsers"
            control.Text = "Send copy to sub users"
            control.ToolTip = "If checked, a copy of the email is also sent to sub users."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCheckBoxForceView() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxForceView = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxForceView"
            control.Text = "Force user to view the message"
            control.ToolTip = "If checked, the user must view the message before he can continue using the control panel."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCheckBoxDisableEmail() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxDisableEmail = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxDisableEmail"
            control.Text = "Don't send emails"
            control.ToolTip = "If checked, the message will be added to the user's notifications in the control panel. The message will not be sent to the user's email account."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelSendDelay() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelSendDelay = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelSendDelay"
            control.Text = "Send:"
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlNumericTextBoxMaxBlock() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim control As New TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxMaxBlock = control
            control.SkinID = "NumericTextBoxUInt"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "NumericTextBoxMaxBlock"
            ' The two numeric fields together read "Send: 25 emails every 30 seconds" by default.
            ' Their values are nullable doubles, so code reading them must handle an empty box as
            ' Nothing, not zero.
            control.Value = New Nullable(Of Double)(25.0)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelEmails() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelEmails = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelEmails"
            control.Text = "emails every"
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlNumericTextBoxEmailBlockDelay() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim control As New TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxEmailBlockDelay = control
            ' Both numeric boxes use the "NumericTextBoxUInt" skin, so any limits on what they
            ' accept come from that skin rather than from this builder.
            control.SkinID = "NumericTextBoxUInt"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "NumericTextBoxEmailBlockDelay"
            control.Value = New Nullable(Of Double)(30.0)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLabelSeconds() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelSeconds = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelSeconds"
            control.Text = "seconds"
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPanelContainer() As TCAdmin.SDK.Web.UI.Panel
            Dim control As New TCAdmin.SDK.Web.UI.Panel()
            ' The panel is stored in PanelContainer and holds every other control on the form, so
            ' hiding or disabling this one member affects the whole form.
            PanelContainer = control
            control.SkinID = "Panel"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "PanelContainer"
            control.IsHeaderContainer = True
            Dim tabToolBar As interface_base_usercontrols_tabtoolbar_ascx
            Dim onePerUser, sendSubUsers, forceView, disableEmail As TCAdmin.SDK.Web.UI.CheckBox
            Dim sendDelayLabel As TCAdmin.SDK.Web.UI.Label
            Dim maxBlock As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim emailsLabel As TCAdmin.SDK.Web.UI.Label
            Dim blockDelay As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim secondsLabel, emailTypeLabel As TCAdmin.SDK.Web.UI.Label
            Dim emailType As TCAdmin.SDK.Web.UI.DropDownList
            Dim mailer As TCAdmin.SDK.Web.UI.PlaceHolder
            Dim fromNameLabel As TCAdmin.SDK.Web.UI.Label
            Dim fromName, fromEmail As TCAdmin.SDK.Web.UI.TextBox
            Dim fromEmailValidator As TCAdmin.SDK.Web.UI.RegularExpressionValidator
            Dim mailTemplate As TCAdmin.SDK.Web.UI.PlaceHolder
            ' Children are appended through IParserAccessor in the order they appear in the
            ' markup, so the sequence of AddParsedSubObject calls below is the render order;
            ' moving a call moves that control in the HTML.
            Dim parser As System.Web.UI.IParserAccessor = control
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
            tabToolBar = __BuildControlTabToolBar1()
            parser.AddParsedSubObject(tabToolBar)
            ' This literal is taken from the shared string resource, offset 0 and length 285,
            ' which is why SetStringResourcePointer must run before this builder.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 285, True))
            emailTypeLabel = __BuildControlLabelEmailType()
            parser.AddParsedSubObject(emailTypeLabel)
            ' The literal strings carry the table cell and row markup between controls; each
            ' control's opening and closing literals must stay paired, or the table rendered
            ' around it breaks.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            emailType = __BuildControlDropDownListEmailType()
            parser.AddParsedSubObject(emailType)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        "))
            mailer = __BuildControlPlaceHolderMailer()
            parser.AddParsedSubObject(mailer)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
            fromNameLabel = __BuildControlLabelFromName()
            parser.AddParsedSubObject(fromNameLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            fromName = __BuildControlTextBoxFromName()
            parser.AddParsedSubObject(fromName)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            fromEmail = __BuildControlTextBoxFromEmail()
            parser.AddParsedSubObject(fromEmail)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""Validator"">"))
            fromEmailValidator = __BuildControlRegularExpressionValidatorFromEmailValid()
            parser.AddParsedSubObject(fromEmailValidator)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        "))
            mailTemplate = __BuildControlPlaceHolderMailTemplate()
            parser.AddParsedSubObject(mailTemplate)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            onePerUser = __BuildControlCheckBoxOnePerUser()
            parser.AddParsedSubObject(onePerUser)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            sendSubUsers = __BuildControlCheckBoxSendSubUsers()
            parser.AddParsedSubObject(sendSubUsers)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            forceView = __BuildControlCheckBoxForceView()
            parser.AddParsedSubObject(forceView)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            disableEmail = __BuildControlCheckBoxDisableEmail()
            parser.AddParsedSubObject(disableEmail)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
            sendDelayLabel = __BuildControlLabelSendDelay()
            parser.AddParsedSubObject(sendDelayLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            maxBlock = __BuildControlNumericTextBoxMaxBlock()
            parser.AddParsedSubObject(maxBlock)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            emailsLabel = __BuildControlLabelEmails()
            parser.AddParsedSubObject(emailsLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            blockDelay = __BuildControlNumericTextBoxEmailBlockDelay()
            parser.AddParsedSubObject(blockDelay)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            secondsLabel = __BuildControlLabelSeconds()
            parser.AddParsedSubObject(secondsLabel)
            ' The final literal adds a spacer row and closes the table and the outer div, so
            ' anything appended after it would render outside the form layout.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "</div>" & vbCrLf))
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_massemail_ascx)
            ' The whole form is one child of this user control: the panel is fully built, with all
            ' its children, before it is attached.
            Dim container As TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(container)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            ' The base setup runs first, and the resource pointer is set before the tree is built,
            ' because the panel builder reads a literal from that resource. Reversing these two
            ' steps would make that read happen without a resource set.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
