' Builds the edit form for one item source entry: a label and multiline box for the value, a label
' and box for the display text, check boxes for Exclusive and Selected, and Apply, Delete and
' Cancel buttons. FrameworkInitialize runs the base setup and then the tree builder. The tree
' builder lays out an HTML table by alternating literal markup fragments with controls made by the
' per-control builder functions. Each builder stores its control in a field this class inherits,
' so the base class can read the entered values and button commands.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formbuilder_common_itemsourceedititem_ascx
        Inherits Web.Base.ItemSourceEditItem

        ''' <summary>
        ''' Shared across every instance of the class; the constructor sets it to True on the first
        ''' construction, and nothing in this class reads it afterwards.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' The application-relative path lets relative URLs and theme lookups resolve against
            ' the location of this control's markup.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Common/ItemSourceEditItem.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws an InvalidCastException if the request's profile is not a
                ' DefaultProfile.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False means handlers such as Page_Load are not wired up by name, so
                ' any event handling must be attached explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' This cast fails in the same way if the running application object is not the
                ' global_asax type.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelValue() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            ' The control goes into the inherited field before anything else is set, so the base
            ' class works with the same instance that is added to the tree.
            LabelValue = control
            control.SkinID = "Label"
            ' The skin is applied before ID and Text are set, so these explicit values replace
            ' anything the "Label" skin sets for the same properties.
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelValue"
            ' The label text is set again on every build, so view state is turned off for it; the
            ' text boxes and check boxes keep theirs so posted input survives.
            control.EnableViewState = False
            control.Text = "Value:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxValue() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxValue = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxValue"
            ' MultiLine renders a textarea, so a value can span several lines, while the display
            ' text box below stays single-line.
            control.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDisplayText() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelDisplayText = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelDisplayText"
            control.EnableViewState = False
            control.Text = "Display Text:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDisplayText() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDisplayText = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxDisplayText"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxExclusive() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxExclusive = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxExclusive"
            control.Text = "Exclusive"
            ' The tooltip is the only on-page explanation of the rule that selecting an exclusive
            ' item clears the other selections in a multiple-selection list.
            control.ToolTip = "Only applies to multiple selection type. If an exclusive item is selected all other items are deselected."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxSelected() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxSelected = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxSelected"
            control.Text = "Selected"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonApply() As TCAdmin.SDK.Web.UI.Button
            Dim control As New TCAdmin.SDK.Web.UI.Button()
            ButtonApply = control
            control.SkinID = "OKButton"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "ButtonApply"
            control.Text = "Apply"
            ' Each of the three buttons has its own CommandName (Update, Delete, Cancel), which
            ' travels with the Command event so one handler can tell them apart.
            control.CommandName = "Update"
            control.AvailableInDemoMode = True
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonDelete() As TCAdmin.SDK.Web.UI.Button
            Dim control As New TCAdmin.SDK.Web.UI.Button()
            ButtonDelete = control
            control.SkinID = "DeleteButton"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "ButtonDelete"
            control.Text = "Delete"
            control.CommandName = "Delete"
            control.AvailableInDemoMode = True
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlButtonCancel() As TCAdmin.SDK.Web.UI.Button
            Dim control As New TCAdmin.SDK.Web.UI.Button()
            ButtonCancel = control
            control.SkinID = "CancelButton"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "ButtonCancel"
            control.Text = "Cancel"
            control.CommandName = "Cancel"
            control.AvailableInDemoMode = True
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_common_itemsourceedititem_ascx)
            Dim labelValueControl As TCAdmin.SDK.Web.UI.Label
            Dim textBoxValueControl As TCAdmin.SDK.Web.UI.TextBox
            Dim labelDisplayTextControl As TCAdmin.SDK.Web.UI.Label
            Dim textBoxDisplayTextControl As TCAdmin.SDK.Web.UI.TextBox
            Dim checkBoxExclusiveControl, checkBoxSelectedControl As TCAdmin.SDK.Web.UI.CheckBox
            Dim buttonApplyControl, buttonDeleteControl, buttonCancelControl As TCAdmin.SDK.Web.UI.Button
            ' Controls added through IParserAccessor render in the order they are added, so the
            ' order of the calls below is the order of the page output.
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The opening fragment starts the table and the first cell of the Value row; each
            ' later fragment closes the previous cell and opens the next, so each control lands
            ' inside a td.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<table class=""Table GridEditItem"" cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">"))
            labelValueControl = __BuildControlLabelValue()
            parser.AddParsedSubObject(labelValueControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldName Top"">"))
            textBoxValueControl = __BuildControlTextBoxValue()
            parser.AddParsedSubObject(textBoxValueControl)
            ' This fragment closes the Value row and opens the Display Text row; a control
            ' inserted elsewhere needs its own matching close and open cell strings to keep the
            ' table well-formed.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
            labelDisplayTextControl = __BuildControlLabelDisplayText()
            parser.AddParsedSubObject(labelDisplayTextControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">"))
            textBoxDisplayTextControl = __BuildControlTextBoxDisplayText()
            parser.AddParsedSubObject(textBoxDisplayTextControl)
            ' The Exclusive row gets an empty first cell, so the check box lines up under the
            ' value column instead of the label column.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">"))
            checkBoxExclusiveControl = __BuildControlCheckBoxExclusive()
            parser.AddParsedSubObject(checkBoxExclusiveControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
            checkBoxSelectedControl = __BuildControlCheckBoxSelected()
            parser.AddParsedSubObject(checkBoxSelectedControl)
            ' The final row uses one cell spanning both columns, so Apply, Delete and Cancel
            ' appear centered side by side, separated only by the whitespace literals between
            ' them.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td colspan=""2"" class=""Centered"">" & vbCrLf & "            "))
            buttonApplyControl = __BuildControlButtonApply()
            parser.AddParsedSubObject(buttonApplyControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            buttonDeleteControl = __BuildControlButtonDelete()
            parser.AddParsedSubObject(buttonDeleteControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            buttonCancelControl = __BuildControlButtonCancel()
            parser.AddParsedSubObject(buttonCancelControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The base setup must run first; the tree is built afterwards so the children are in
            ' place before later page lifecycle stages touch them.
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
