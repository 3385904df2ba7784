Option Strict On
Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_textbox_ascx
    Inherits Global.Web.Base.TextBoxFormItem

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/TextBox.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxLength() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMaxLength = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMaxLength"
        ctrl.Text = "Max Length:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.DecimalDigits = 0
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxLength() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxMaxLength = ctrl
        ctrl.SkinID = "NumericTextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxMaxLength"
        ctrl.MinValue = 0.0R
        ctrl.Value = 0.0R
        ctrl.MaxLength = 14
        ctrl.ToolTip = "The maximum number of characters that can be entered. Set to 0 for unlimited."
        __BuildControl__control2(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        Label1 = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Label1"
        ctrl.EnableViewState = False
        ctrl.Text = "Mode:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListMode() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListMode = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListMode"
        ctrl.ToolTip = "Specify the behavior of the textbox."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelColumns() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelColumns = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelColumns"
        ctrl.EnableViewState = False
        ctrl.Text = "Width:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.DecimalDigits = 0
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxWidth() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxWidth = ctrl
        ctrl.SkinID = "NumericTextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxWidth"
        ctrl.MinValue = 0.0R
        ctrl.Value = 0.0R
        ctrl.MaxLength = 14
        ctrl.ToolTip = "The width of the textbox in pixels. Set to 0 to use the default width."
        __BuildControl__control3(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelRows() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelRows = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRows"
        ctrl.EnableViewState = False
        ctrl.Text = "Rows:"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.DecimalDigits = 0
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxRows() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxRows = ctrl
        ctrl.SkinID = "NumericTextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxRows"
        ctrl.MinValue = 0.0R
        ctrl.Value = 0.0R
        ctrl.MaxLength = 14
        ctrl.ToolTip = "The number of lines to display for a multi-line textbox."
        __BuildControl__control4(ctrl.NumberFormat)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxWrap() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxWrap = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxWrap"
        ctrl.Text = "Wrap"
        ctrl.Checked = True
        ctrl.ToolTip = "Whether the text should wrap or not."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxReturnMd5Hash() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxReturnMd5Hash = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxReturnMd5Hash"
        ctrl.Text = "MD5 hash"
        ctrl.Checked = False
        ctrl.ToolTip = "Whether the value entered is converted to a MD5 hash."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelDenyChars() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelDenyChars = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDenyChars"
        ctrl.Text = "Deny Characters:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxDenyChars() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxDenyChars = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxDenyChars"
        ctrl.ToolTip = "A list of comma separated characters and values that will be rejected. Use this to prevent the user from adding commands that are not allowed."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelCustomRegEx() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelCustomRegEx = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCustomRegEx"
        ctrl.Text = "Regex Validation:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTextBoxRegEx() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.TextBox()
        TextBoxRegEx = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxRegEx"
        ctrl.ToolTip = "The regular expression used to verify the value. Use this for advanced validation. Leave blank to disable."
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_textbox_ascx)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControlLabelMaxLength())
        parser.AddParsedSubObject(__BuildControlNumericTextBoxMaxLength())
        parser.AddParsedSubObject(__BuildControlLabel1())
        parser.AddParsedSubObject(__BuildControlDropDownListMode())
        parser.AddParsedSubObject(__BuildControlLabelColumns())
        parser.AddParsedSubObject(__BuildControlNumericTextBoxWidth())
        parser.AddParsedSubObject(__BuildControlLabelRows())
        parser.AddParsedSubObject(__BuildControlNumericTextBoxRows())
        parser.AddParsedSubObject(__BuildControlCheckBoxWrap())
        parser.AddParsedSubObject(__BuildControlCheckBoxReturnMd5Hash())
        parser.AddParsedSubObject(__BuildControlLabelDenyChars())
        parser.AddParsedSubObject(__BuildControlTextBoxDenyChars())
        parser.AddParsedSubObject(__BuildControlLabelCustomRegEx())
        parser.AddParsedSubObject(__BuildControlTextBoxRegEx())
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">")
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(7).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(8).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(9).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(10).RenderControl(__w)
        __w.Write(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(11).RenderControl(__w)
        __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(12).RenderControl(__w)
        __w.Write(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(13).RenderControl(__w)
        __w.Write(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
