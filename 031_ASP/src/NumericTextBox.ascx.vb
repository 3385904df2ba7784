' Builds a fixed set of settings inputs for a numeric form field and lays them out as table rows.
' The inputs cover numeric type, min and max value, max length, decimal digits, separators, group
' size, sign patterns, step increment, two option checkboxes, a preview link and a hidden preview
' row. FrameworkInitialize calls __BuildControlTree, which calls one builder per child control and
' adds each result to this control in a fixed order. It then installs __RenderControlTree, which
' writes the row and cell markup around each child by its position in Controls. The two methods
' must stay in step: the order of adds in __BuildControlTree decides which child each index in
' __RenderControlTree points to.
Imports System.Web.Profile
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    ''' <summary>
    ''' The settings fields and their behaviour come from NumericTextBoxFormItem; this class only
    ''' creates the child controls, gives them their starting values and defines the markup that
    ''' surrounds them.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_dynamicforms_formbuilder_numerictextbox_ascx
        Inherits Global.Web.Base.NumericTextBoxFormItem

        ''' <summary>
        ''' Shared by every instance in the application domain. It is set to True by the first
        ''' constructor call and is never reset here.
        ''' </summary>
        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The base constructor runs first, so the path assigned next is not overwritten by
            ' base initialisation.
            MyBase.New()
            ' This app-relative path decides the directory that ASP.NET uses when it resolves
            ' relative URLs for this control. Update it if the .ascx file is moved.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/NumericTextBox.ascx"
            ' Only the first construction enters this block; every later instance sees True and
            ' skips it.
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile As DefaultProfile
            Get
                ' CType returns Nothing when Context.Profile is Nothing, and throws
                ' InvalidCastException when the profile is some other type than DefaultProfile.
                Return CType(Me.Context.Profile, DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers named by convention, such as
        ''' Page_Load, so any handler on this control has to be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance As Global.ASP.global_asax
            Get
                ' The cast throws InvalidCastException if the running application object is not
                ' global_asax.
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        ''' <summary>
        ''' No skin is applied to the proxy; it gets only its ID. It becomes child index 0 and is
        ''' rendered ahead of every table row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManagerProxy1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
            RadAjaxManagerProxy1 = ctrl
            ctrl.ID = "RadAjaxManagerProxy1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelNumericType() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelNumericType = ctrl
            ctrl.SkinID = "Label"
            ' SkinID has to be set before ApplyStyleSheetSkin, because it selects which skin from
            ' the page theme applies. Properties assigned after this call, such as Text, take
            ' precedence over the skin's values.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelNumericType"
            ' The caption is reassigned every time the tree is built, so nothing about it needs to
            ' be kept in view state across postbacks.
            ctrl.EnableViewState = False
            ctrl.Text = "Type:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListNumericType() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListNumericType = ctrl
            ' No SkinID is set, so only a default skin for this control type, if the theme defines
            ' one, applies here.
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListNumericType"
            ' The enum is named by assembly and full type name as strings, so renaming or moving
            ' that type will not be caught at compile time.
            ctrl.EnumAssembly = "TCAdmin.SDK.Web"
            ctrl.EnumType = "TCAdmin.SDK.Web.Resources.DynamicForms.NumericType"
            ' A disabled select is not posted by the browser, so the user cannot change the
            ' numeric type through this control as built here.
            ctrl.Enabled = False
            ctrl.ToolTip = "The type of formatting that will be applied to the value."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelMinValue() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelMinValue = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelMinValue"
            ctrl.EnableViewState = False
            ctrl.Text = "Min Value:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlNumberFormatMinValue(ByVal format As Global.Telerik.Web.UI.NumberFormatSettings)
            ' Ten decimal places with rounding off means a value such as 0.1234567891 is kept as
            ' typed rather than rounded to the display precision.
            format.DecimalDigits = 10
            format.AllowRounding = False
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxMinValue() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxMinValue = ctrl
            ctrl.SkinID = "NumericTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxMinValue"
            ' The lower bound is the negation of the upper bound, so min values may be negative.
            ctrl.MaxValue = 70368744177664.0
            ctrl.MinValue = -70368744177664.0
            ' The starting value 0 matches EmptyMessage "0", so a cleared box shows the same
            ' number as a hint.
            ctrl.Value = 0.0
            ' MaxLength caps the typed characters at 15, which is tighter than the numeric bounds
            ' alone.
            ctrl.MaxLength = 15
            ctrl.EmptyMessage = "0"
            ' The control's own NumberFormat object is passed in and changed in place. The helper
            ' runs after the other properties, so its values replace any NumberFormat values that
            ' came from the skin.
            __BuildControlNumberFormatMinValue(ctrl.NumberFormat)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelMaxValue() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelMaxValue = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelMaxValue"
            ctrl.EnableViewState = False
            ctrl.Text = "Max Value:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlNumberFormatMaxValue(ByVal format As Global.Telerik.Web.UI.NumberFormatSettings)
            ' Same precision rules as the min value box, so min and max accept matching decimal
            ' input.
            format.DecimalDigits = 10
            format.AllowRounding = False
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxMaxValue() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxMaxValue = ctrl
            ctrl.SkinID = "NumericTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxMaxValue"
            ctrl.MaxValue = 70368744177664.0
            ctrl.MinValue = -70368744177664.0
            ' Max defaults to 65535 and shows "65535" when empty, while min defaults to 0, so the
            ' default range is 0 to 65535.
            ctrl.Value = 65535.0
            ctrl.EmptyMessage = "65535"
            ctrl.MaxLength = 15
            __BuildControlNumberFormatMaxValue(ctrl.NumberFormat)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelMaxLength() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelMaxLength = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelMaxLength"
            ctrl.EnableViewState = False
            ctrl.Text = "Max Length:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlNumberFormatMaxLength(ByVal format As Global.Telerik.Web.UI.NumberFormatSettings)
            ' Zero decimal digits makes this box take whole numbers only.
            format.DecimalDigits = 0
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxMaxLength() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxMaxLength = ctrl
            ctrl.SkinID = "NumericTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxMaxLength"
            ' Only a lower bound of 0 is set, so negative lengths are refused. The upper limit is
            ' whatever the control or skin provides, while MaxLength 14 limits how many digits can
            ' be typed.
            ctrl.MinValue = 0.0
            ctrl.Value = 0.0
            ctrl.EmptyMessage = "0"
            ctrl.MaxLength = 14
            __BuildControlNumberFormatMaxLength(ctrl.NumberFormat)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDedimalDigits() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelDedimalDigits = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDedimalDigits"
            ctrl.EnableViewState = False
            ctrl.Text = "Decimal Digits:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlNumberFormatDecimalDigits(ByVal format As Global.Telerik.Web.UI.NumberFormatSettings)
            ' Decimal digits is itself a count, so its own box shows no fraction.
            format.DecimalDigits = 0
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxDecimalDigits() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxDecimalDigits = ctrl
            ctrl.SkinID = "NumericTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxDecimalDigits"
            ' The range 0 to 99 fits exactly in MaxLength 2, and the default of 2 matches
            ' EmptyMessage "2".
            ctrl.MaxValue = 99.0
            ctrl.MinValue = 0.0
            ctrl.Value = 2.0
            ctrl.MaxLength = 2
            ctrl.EmptyMessage = "2"
            __BuildControlNumberFormatDecimalDigits(ctrl.NumberFormat)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelDecimalSeparator() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelDecimalSeparator = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelDecimalSeparator"
            ctrl.EnableViewState = False
            ctrl.Text = "Decimal Separator:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxDecimalSeparator() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxDecimalSeparator = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxDecimalSeparator"
            ' Defaults to "." as the decimal separator. Free text with no length limit set here,
            ' unlike the numeric boxes.
            ctrl.Text = "."
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelGroupSeparator() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelGroupSeparator = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGroupSeparator"
            ctrl.EnableViewState = False
            ctrl.Text = "Group Separator:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxGroupSeparator() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxGroupSeparator = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxGroupSeparator"
            ' Defaults to "," as the group separator. With group size 3 below, this gives the
            ' familiar 1,234,567 grouping as the starting setup.
            ctrl.Text = ","
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelGroupSize() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelGroupSize = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGroupSize"
            ctrl.EnableViewState = False
            ctrl.Text = "Group Size:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlNumberFormatGroupSize(ByVal format As Global.Telerik.Web.UI.NumberFormatSettings)
            ' Whole numbers only, so group sizes stay integral.
            format.DecimalDigits = 0
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxGroupSize() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxGroupSize = ctrl
            ctrl.SkinID = "NumericTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxGroupSize"
            ' The range 1 to 9 is a single digit, which is why MaxLength is 1. The default of 3 is
            ' repeated in EmptyMessage.
            ctrl.MaxValue = 9.0
            ctrl.MinValue = 1.0
            ctrl.Value = 3.0
            ctrl.MaxLength = 1
            ctrl.EmptyMessage = "3"
            __BuildControlNumberFormatGroupSize(ctrl.NumberFormat)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelNegativePattern() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelNegativePattern = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelNegativePattern"
            ctrl.EnableViewState = False
            ctrl.Text = "Negative Pattern:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxNegativePattern() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxNegativePattern = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxNegativePattern"
            ' Default negative pattern text; like the other text boxes it has no length limit or
            ' validation set here.
            ctrl.Text = "-n"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPositivePattern() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelPositivePattern = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPositivePattern"
            ctrl.EnableViewState = False
            ctrl.Text = "Positive Pattern:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxPositivePattern() As Global.TCAdmin.SDK.Web.UI.TextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
            TextBoxPositivePattern = ctrl
            ctrl.SkinID = "TextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "TextBoxPositivePattern"
            ' Default positive pattern text, paired with "-n" above so the two defaults differ
            ' only by the leading minus.
            ctrl.Text = "n"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelStepIncrement() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelStepIncrement = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelStepIncrement"
            ctrl.EnableViewState = False
            ctrl.Text = "Step Increment:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlNumberFormatStepIncrement(ByVal format As Global.Telerik.Web.UI.NumberFormatSettings)
            ' Ten decimal digits with rounding off lets a fractional step such as 0.25 or 0.001
            ' keep its exact value.
            format.DecimalDigits = 10
            format.AllowRounding = False
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxStepIncrement() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxStepIncrement = ctrl
            ctrl.SkinID = "NumericTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxStepIncrement"
            ' With symmetric bounds a negative step can be entered. The default step is 1, which
            ' is also shown when the box is empty.
            ctrl.MaxValue = 70368744177664.0
            ctrl.MinValue = -70368744177664.0
            ctrl.Value = 1.0
            ctrl.MaxLength = 15
            ctrl.EmptyMessage = "1"
            __BuildControlNumberFormatStepIncrement(ctrl.NumberFormat)
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxShowSpinButtons() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxShowSpinButtons = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxShowSpinButtons"
            ' Checked is not set here, so the starting state comes from the control default or its
            ' skin.
            ctrl.Text = "Show spin buttons"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlCheckBoxWriteAllDecimals() As Global.TCAdmin.SDK.Web.UI.CheckBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
            CheckBoxWriteAllDecimals = ctrl
            ctrl.SkinID = "CheckBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "CheckBoxWriteAllDecimals"
            ' Like the spin button checkbox, only its caption is fixed here; Checked is left to
            ' the default or the skin.
            ctrl.Text = "Write all decimals"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLinkButtonPreview() As Global.TCAdmin.SDK.Web.UI.LinkButton
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
            LinkButtonPreview = ctrl
            ctrl.SkinID = "LinkButton"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LinkButtonPreview"
            Dim parser As IParserAccessor = ctrl
            ' The caption is added as a literal child rather than through Text; the link button
            ' renders its child controls as its content.
            parser.AddParsedSubObject(New LiteralControl("[ Preview ]"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabelPreview() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
            LabelPreview = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelPreview"
            ctrl.EnableViewState = False
            ctrl.Text = "Preview:"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPreviewNameCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            ' The class is set through IAttributeAccessor so that the emitted td carries
            ' FieldName, the same class the written rows use, and the preview row matches the rest
            ' of the table.
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim parser As IParserAccessor = cell
            ' This whitespace literal only reproduces the indentation before the label in the
            ' output.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim previewLabel As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelPreview()
            parser.AddParsedSubObject(previewLabel)
            Return cell
        End Function

        ''' <summary>
        ''' No bounds, value or number format are set on the preview box, so it starts with the
        ''' control defaults plus its skin.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlNumericTextBoxPreview() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
            Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
            NumericTextBoxPreview = ctrl
            ctrl.SkinID = "NumericTextBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "NumericTextBoxPreview"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlPreviewValueCell() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Dim previewBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxPreview()
            parser.AddParsedSubObject(previewBox)
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTRPreviewCells(ByVal cells As HtmlTableCellCollection)
            ' The name cell is added first, so it renders as the left column, matching the
            ' FieldName then FieldValue order of the other rows.
            Dim nameCell As HtmlTableCell = __BuildControlPreviewNameCell()
            cells.Add(nameCell)
            Dim valueCell As HtmlTableCell = __BuildControlPreviewValueCell()
            cells.Add(valueCell)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTRPreview() As HtmlTableRow
            Dim row As New HtmlTableRow()
            TRPreview = row
            row.ID = "TRPreview"
            ' A control whose Visible is False renders nothing, so while this stays False the
            ' whole preview row, cells included, is left out of the output even though
            ' RenderControl is still called on it.
            row.Visible = False
            ' Cells are built as real controls inside the row, unlike the other rows, whose markup
            ' is written as strings. This is what lets a single Visible flag hide or show the
            ' whole row.
            __BuildControlTRPreviewCells(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal container As interface_base_usercontrols_dynamicforms_formbuilder_numerictextbox_ascx)
            Dim proxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManagerProxy1()
            Dim parser As IParserAccessor = container
            ' Adds go in a fixed order: proxy at index 0, then label and input pairs at 1 and 2
            ' through 21 and 22. The checkboxes are at 23 and 24, the preview link at 25 and the
            ' preview row at 26, which gives 27 children.
            parser.AddParsedSubObject(proxy)
            parser.AddParsedSubObject(__BuildControlLabelNumericType())
            parser.AddParsedSubObject(__BuildControlDropDownListNumericType())
            parser.AddParsedSubObject(__BuildControlLabelMinValue())
            parser.AddParsedSubObject(__BuildControlNumericTextBoxMinValue())
            parser.AddParsedSubObject(__BuildControlLabelMaxValue())
            parser.AddParsedSubObject(__BuildControlNumericTextBoxMaxValue())
            parser.AddParsedSubObject(__BuildControlLabelMaxLength())
            parser.AddParsedSubObject(__BuildControlNumericTextBoxMaxLength())
            parser.AddParsedSubObject(__BuildControlLabelDedimalDigits())
            parser.AddParsedSubObject(__BuildControlNumericTextBoxDecimalDigits())
            parser.AddParsedSubObject(__BuildControlLabelDecimalSeparator())
            parser.AddParsedSubObject(__BuildControlTextBoxDecimalSeparator())
            parser.AddParsedSubObject(__BuildControlLabelGroupSeparator())
            parser.AddParsedSubObject(__BuildControlTextBoxGroupSeparator())
            parser.AddParsedSubObject(__BuildControlLabelGroupSize())
            parser.AddParsedSubObject(__BuildControlNumericTextBoxGroupSize())
            parser.AddParsedSubObject(__BuildControlLabelNegativePattern())
            parser.AddParsedSubObject(__BuildControlTextBoxNegativePattern())
            parser.AddParsedSubObject(__BuildControlLabelPositivePattern())
            parser.AddParsedSubObject(__BuildControlTextBoxPositivePattern())
            parser.AddParsedSubObject(__BuildControlLabelStepIncrement())
            parser.AddParsedSubObject(__BuildControlNumericTextBoxStepIncrement())
            parser.AddParsedSubObject(__BuildControlCheckBoxShowSpinButtons())
            parser.AddParsedSubObject(__BuildControlCheckBoxWriteAllDecimals())
            parser.AddParsedSubObject(__BuildControlLinkButtonPreview())
            parser.AddParsedSubObject(__BuildControlTRPreview())
            ' Once a render delegate is set, it replaces the default rendering of the children.
            ' Each child is output only where __RenderControlTree calls it, and the markup between
            ' them comes from that method.
            container.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderControlTree))
        End Sub

        ''' <summary>
        ''' Writes only tr elements, with no enclosing table tag, putting each label in a FieldName
        ''' cell and its input in the matching FieldValue cell. Indexes are fixed: adding, removing
        ''' or reordering a child in __BuildControlTree shifts every later position, and an index
        ''' past the last child throws ArgumentOutOfRangeException.
        ''' </summary>
        Private Sub __RenderControlTree(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Index 0 is the AJAX manager proxy, rendered before the first row so it stays outside
            ' the table cells.
            parameterContainer.Controls(0).RenderControl(writer)
            writer.Write(vbCrLf)
            ' The first row pairs index 1, the type caption, with index 2, the type dropdown. Each
            ' later row follows the same odd-label, even-input pattern up to 21 and 22.
            writer.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(1).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(2).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(3).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(4).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(5).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(6).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(7).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(8).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(9).RenderControl(writer)
            ' This value cell and the one for index 16 start with no newline or indentation. This
            ' changes only whitespace in the output, not the structure.
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">")
            parameterContainer.Controls(10).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(11).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(12).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(13).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(14).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(15).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">")
            parameterContainer.Controls(16).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(17).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(18).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(19).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(20).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
            parameterContainer.Controls(21).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(22).RenderControl(writer)
            ' The checkboxes and the preview link have no caption, so their rows get an empty
            ' FieldName cell to keep them aligned in the value column.
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(23).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(24).RenderControl(writer)
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
            parameterContainer.Controls(25).RenderControl(writer)
            ' After the last written row, the preview row at index 26 is rendered as its own
            ' control. Its output appears only when its Visible has been set to True.
            writer.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    ")
            parameterContainer.Controls(26).RenderControl(writer)
            writer.Write(vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base framework initialisation runs before the tree is built, and building here
            ' means every child exists before the control's Init and Load stages.
            MyBase.FrameworkInitialize()
            ' Passing Me makes this control the container, so the children land in its own
            ' Controls collection, which is what __RenderControlTree reads by index.
            __BuildControlTree(Me)
        End Sub

    End Class

End Namespace
