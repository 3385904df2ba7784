' Builds the editing panel for a repeat-section form item: eighteen labels, text boxes, check
' boxes and numeric boxes. They hold the section's regular-expression template, item-handling
' flags, new and delete texts, new-item template, starting ItemId and item-count limits.
' FrameworkInitialize calls the base setup and then __BuildControlTree, which calls one builder
' per control, adds each result through IParserAccessor, and finally installs __Render__control1
' as the render delegate. The renderer reads children by position, so the add order and the
' renderer's indexes must stay in step. The output is a run of table rows with no enclosing table
' element.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formbuilder_repeatsection_ascx
        Inherits Web.Base.RepeatSectionFormItem

        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Relative URLs and resources used by this control resolve against the folder of this
            ' markup path.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/RepeatSection.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException when the request's profile object is of
                ' another type than DefaultProfile.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False disables automatic name-based binding of events such as
                ' Page_Load for this control; handlers must be attached explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' Same cast rule as Profile: an application object of any other type than
                ' global_asax causes InvalidCastException.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelRepeatTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            ' Stored in its member first, so the instance configured below is both the one other
            ' class code reaches through LabelRepeatTemplate and the one added to the tree.
            LabelRepeatTemplate = control
            control.SkinID = "Label"
            ' ApplyStyleSheetSkin applies the page's stylesheet-theme settings for the SkinID set
            ' just above. Assignments after it, such as Text, override those skin values, so
            ' SkinID must come first and explicit settings after.
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelRepeatTemplate"
            ' The caption text is fixed and reassigned each time the tree is built, so skipping
            ' view state loses nothing on postback and keeps the page's view state smaller.
            control.EnableViewState = False
            control.Text = "Template:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxRepeatTemplate() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxRepeatTemplate = control
            ' The TextArea skin goes with MultiLine mode; only the template and new-item template
            ' boxes are multi-line in this panel.
            control.SkinID = "TextArea"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxRepeatTemplate"
            control.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            ' Per this text, the template is a regular expression whose named groups become
            ' variables. The listed position names are the ItemId family, whose starting value
            ' comes from NumericTextBoxStartId.
            control.ToolTip = "Specify the regular expression template used for this repeat section. You can define variable names using this format: <b>(?<</b><b>VariableName>RegularExpression)</b>.Use the ItemId, PreviousItemId, NextItemId, RealItemId, PreviousRealItemId and NextRealItemId variables to specify positions.<br/>With a repeat section you can create editors for parts of a file that require more than one line or block of text. For example map rotations and ban or admin lists.<br/>"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxItemsSeparatedByNewLine() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            ' Check boxes keep default view state, unlike the caption labels. Each one is rendered
            ' alone in a row with an empty name cell (indexes 2, 3, 4 and 9), so its Text is the
            ' only caption the user sees.
            CheckBoxItemsSeparatedByNewLine = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxItemsSeparatedByNewLine"
            control.Text = "Items separated by new line"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxAllowSort() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxAllowSort = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxAllowSort"
            control.Text = "Allow changing the item order"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxAllowNew() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            ' Rendered as index 4, directly above the New Text and New Item Template rows.
            CheckBoxAllowNew = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxAllowNew"
            control.Text = "Allow new items"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelNewText() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelNewText = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelNewText"
            ' Same view-state rule as the other caption labels.
            control.EnableViewState = False
            control.Text = "New Text:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxNewText() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxNewText = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxNewText"
            control.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
            ' "New" is only the initial value shown until something else assigns Text. It is a
            ' single-line box with the plain TextBox skin.
            control.Text = "New"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelNewTemplate() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelNewTemplate = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelNewTemplate"
            control.EnableViewState = False
            control.Text = "New Item Template:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxNewTemplate() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxNewTemplate = control
            control.SkinID = "TextArea"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxNewTemplate"
            control.TextMode = System.Web.UI.WebControls.TextBoxMode.MultiLine
            ' Starts empty. Per its tooltip, a trailing new line must be typed in explicitly if
            ' each new item should end with one.
            control.Text = ""
            control.ToolTip = "The default format and values for a new item. Include a new line at the end if needed."
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxAllowDelete() As TCAdmin.SDK.Web.UI.CheckBox
            Dim control As New TCAdmin.SDK.Web.UI.CheckBox()
            ' Rendered as index 9, directly above the Delete Text row.
            CheckBoxAllowDelete = control
            control.SkinID = "CheckBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "CheckBoxAllowDelete"
            control.Text = "Allow delete items"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelDeleteText() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelDeleteText = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelDeleteText"
            control.EnableViewState = False
            control.Text = "Delete Text:"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDeleteText() As TCAdmin.SDK.Web.UI.TextBox
            Dim control As New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDeleteText = control
            control.SkinID = "TextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "TextBoxDeleteText"
            control.TextMode = System.Web.UI.WebControls.TextBoxMode.SingleLine
            ' Default "Delete" mirrors the "New" default of the add text box.
            control.Text = "Delete"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelStartId() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelStartId = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelStartId"
            control.Text = "Start Id:"
            ' EnableViewState comes after Text here, unlike the earlier labels. Both are plain
            ' property assignments made before the control is added, so the order between them has
            ' no effect.
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
            __ctrl.DecimalDigits = 0
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxStartId() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim control As New TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxStartId = control
            control.SkinID = "NumericTextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "NumericTextBoxStartId"
            ' MinValue 0 rejects negative start values. Value is a nullable Double set to 0, so
            ' the box shows 0 rather than being empty on first display.
            control.MinValue = 0.0R
            control.Value = New Nullable(Of Double)(0.0R)
            ' Fourteen characters keep any whole number entered within the range a Double stores
            ' exactly, since 14 digits stay below 2^53.
            control.MaxLength = 14
            control.ToolTip = "The starting value for the ItemId variable."
            ' Runs after the other settings and applies the zero-decimal format to this box's
            ' NumberFormat.
            Me.__BuildControl__control2(control.NumberFormat)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelMinItems() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelMinItems = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelMinItems"
            control.Text = "Min Items:"
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
            __ctrl.DecimalDigits = 0
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxMinitems() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim control As New TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxMinitems = control
            control.SkinID = "NumericTextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "NumericTextBoxMinitems"
            ' Zero is both the lower bound and the default. Per the tooltip, 0 means no minimum,
            ' so a fresh panel imposes no lower limit.
            control.MinValue = 0.0R
            control.Value = New Nullable(Of Double)(0.0R)
            control.MaxLength = 14
            control.ToolTip = "The minimum number of items allowed. Set to 0 to disable the limit."
            Me.__BuildControl__control3(control.NumberFormat)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelMaxItems() As TCAdmin.SDK.Web.UI.Label
            Dim control As New TCAdmin.SDK.Web.UI.Label()
            LabelMaxItems = control
            control.SkinID = "Label"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "LabelMaxItems"
            control.Text = "Max Items:"
            control.EnableViewState = False
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Telerik.Web.UI.NumberFormatSettings)
            __ctrl.DecimalDigits = 0
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxMaxitems() As TCAdmin.SDK.Web.UI.NumericTextBox
            Dim control As New TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxMaxitems = control
            control.SkinID = "NumericTextBox"
            control.ApplyStyleSheetSkin(Me.Page)
            control.ID = "NumericTextBoxMaxitems"
            control.MinValue = 0.0R
            control.Value = New Nullable(Of Double)(0.0R)
            control.MaxLength = 14
            ' Same 0-means-no-limit rule as Min Items. For example, Min 2 with Max 0 would, per
            ' the tooltips, require at least two items and set no upper cap.
            control.ToolTip = "The maximum number of items allowed. Set to 0 to disable the limit."
            Me.__BuildControl__control4(control.NumberFormat)
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_repeatsection_ascx)
            ' Builders run in display order and each result is appended at once, so this sequence
            ' fixes the child indexes 0 through 17 that __Render__control1 reads.
            Dim repeatTemplateLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRepeatTemplate()
            ' The default Control implementation of AddParsedSubObject appends the object to the
            ' Controls collection.
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(repeatTemplateLabel)
            Dim repeatTemplateTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxRepeatTemplate()
            parser.AddParsedSubObject(repeatTemplateTextBox)
            Dim separatedByNewLineCheckBox As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxItemsSeparatedByNewLine()
            parser.AddParsedSubObject(separatedByNewLineCheckBox)
            Dim allowSortCheckBox As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxAllowSort()
            parser.AddParsedSubObject(allowSortCheckBox)
            Dim allowNewCheckBox As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxAllowNew()
            parser.AddParsedSubObject(allowNewCheckBox)
            Dim newTextLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelNewText()
            parser.AddParsedSubObject(newTextLabel)
            Dim newTextTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxNewText()
            parser.AddParsedSubObject(newTextTextBox)
            Dim newTemplateLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelNewTemplate()
            parser.AddParsedSubObject(newTemplateLabel)
            Dim newTemplateTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxNewTemplate()
            parser.AddParsedSubObject(newTemplateTextBox)
            Dim allowDeleteCheckBox As TCAdmin.SDK.Web.UI.CheckBox = Me.__BuildControlCheckBoxAllowDelete()
            parser.AddParsedSubObject(allowDeleteCheckBox)
            Dim deleteTextLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelDeleteText()
            parser.AddParsedSubObject(deleteTextLabel)
            Dim deleteTextTextBox As TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxDeleteText()
            parser.AddParsedSubObject(deleteTextTextBox)
            Dim startIdLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelStartId()
            parser.AddParsedSubObject(startIdLabel)
            Dim startIdNumericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxStartId()
            parser.AddParsedSubObject(startIdNumericTextBox)
            Dim minItemsLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMinItems()
            parser.AddParsedSubObject(minItemsLabel)
            Dim minItemsNumericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxMinitems()
            parser.AddParsedSubObject(minItemsNumericTextBox)
            Dim maxItemsLabel As TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelMaxItems()
            parser.AddParsedSubObject(maxItemsLabel)
            Dim maxItemsNumericTextBox As TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxMaxitems()
            parser.AddParsedSubObject(maxItemsNumericTextBox)
            ' Installed after all eighteen children exist. From now on, RenderChildren calls
            ' __Render__control1 with this control as parameterContainer instead of writing the
            ' children in sequence.
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
        End Sub

        ''' <summary>
        ''' Writes eleven rows, each with a FieldName cell and a FieldValue cell, taking children by
        ''' index from parameterContainer. Label and input pairs share a row, while each check box
        ''' sits alone beside an empty name cell. Adding or removing a child without updating these
        ''' indexes misplaces controls or makes the ControlCollection indexer throw
        ''' ArgumentOutOfRangeException.
        ''' </summary>
        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' Row 1 holds the Template caption (0) and the multi-line template box (1). The Top
            ' class is added to the name cell only on the rows for indexes 0, 5 and 7.
            __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            ")
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(1).RenderControl(__w)
            ' Rows 2 to 4 hold the items-separated, allow-sort and allow-new check boxes in turn.
            __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(2).RenderControl(__w)
            __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(3).RenderControl(__w)
            __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(4).RenderControl(__w)
            ' Rows 5 and 6 hold the New Text pair (5, 6) and the New Item Template pair (7, 8).
            __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            ")
            parameterContainer.Controls(5).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(6).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            ")
            parameterContainer.Controls(7).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(8).RenderControl(__w)
            ' Row 7 holds the allow-delete check box, and row 8 the Delete Text pair (10, 11).
            __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(9).RenderControl(__w)
            __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(10).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(11).RenderControl(__w)
            ' The last three rows carry the numeric settings: Start Id (12, 13), Min Items (14,
            ' 15) and Max Items (16, 17). Their name cells open without a line break before the
            ' label.
            __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">")
            parameterContainer.Controls(12).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(13).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">")
            parameterContainer.Controls(14).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(15).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">")
            parameterContainer.Controls(16).RenderControl(__w)
            __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(17).RenderControl(__w)
            ' Output ends after the final </tr>; no <table> tag is written here.
            __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' FrameworkInitialize runs before the control's Init phase, so all eighteen children
            ' and the render delegate are in place before lifecycle events reach this control.
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
