Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_usercontrols_dynamicforms_formbuilder_slider_ascx
    Inherits Global.Web.Base.SliderFormItem

    Private Shared __initialized As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/DynamicForms/FormBuilder/Slider.ascx"
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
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
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManagerProxy1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy
        __ctrl = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        Me.RadAjaxManagerProxy1 = __ctrl
        __ctrl.ID = "RadAjaxManagerProxy1"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMinValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMinValue = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMinValue"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Min Value:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.DecimalDigits = 10
        __ctrl.AllowRounding = False
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMinValue() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMinValue = __ctrl
        __ctrl.SkinID = "NumericTextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMinValue"
        __ctrl.MaxValue = 70368744177664.0R
        __ctrl.MinValue = -70368744177664.0R
        __ctrl.Value = New Global.System.Nullable(Of Double)(0.0R)
        __ctrl.MaxLength = 15
        __ctrl.EmptyMessage = "0"
        Me.__BuildControl__control2(__ctrl.NumberFormat)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelMaxValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxValue = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelMaxValue"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Max Value:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.DecimalDigits = 10
        __ctrl.AllowRounding = False
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxMaxValue() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMaxValue = __ctrl
        __ctrl.SkinID = "NumericTextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxMaxValue"
        __ctrl.MaxValue = 70368744177664.0R
        __ctrl.MinValue = -70368744177664.0R
        __ctrl.Value = New Global.System.Nullable(Of Double)(65535.0R)
        __ctrl.EmptyMessage = "65535"
        __ctrl.MaxLength = 15
        Me.__BuildControl__control3(__ctrl.NumberFormat)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelStepIncrement() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepIncrement = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelStepIncrement"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Step Increment:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Global.Telerik.Web.UI.NumberFormatSettings)
        __ctrl.DecimalDigits = 10
        __ctrl.AllowRounding = False
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxStepIncrement() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxStepIncrement = __ctrl
        __ctrl.SkinID = "NumericTextBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "NumericTextBoxStepIncrement"
        __ctrl.MaxValue = 70368744177664.0R
        __ctrl.MinValue = -70368744177664.0R
        __ctrl.Value = New Global.System.Nullable(Of Double)(1.0R)
        __ctrl.MaxLength = 15
        __ctrl.EmptyMessage = "1"
        Me.__BuildControl__control4(__ctrl.NumberFormat)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxHideSliderButtons() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox
        __ctrl = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxHideSliderButtons = __ctrl
        __ctrl.SkinID = "CheckBox"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CheckBoxHideSliderButtons"
        __ctrl.Text = "Hide slider buttons"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonPreview() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.LinkButton
        __ctrl = New Global.TCAdmin.SDK.Web.UI.LinkButton()
        Me.LinkButtonPreview = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonPreview"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("[ Preview ]"))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPreview() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPreview = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPreview"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Preview:"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelPreview()
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSliderValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As Global.TCAdmin.SDK.Web.UI.Label
        __ctrl = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSliderValue = __ctrl
        __ctrl.SkinID = "LabelSlider"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelSliderValue"
        __ctrl.EnableViewState = False
        __ctrl.Text = ""
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSliderPreview() As Global.Telerik.Web.UI.RadSlider
        Dim __ctrl As Global.Telerik.Web.UI.RadSlider
        __ctrl = New Global.Telerik.Web.UI.RadSlider()
        Me.SliderPreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SliderPreview"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline-block")
        __ctrl.OnClientValueChanged = "GlobalSliderChanged"
        __ctrl.OnClientLoad = "GlobalSliderLoad"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim __ctrl1 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl2 As Global.Telerik.Web.UI.RadSlider
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        __ctrl1 = Me.__BuildControlLabelSliderValue()
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlSliderPreview()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control5(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __cell1 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control6()
        __ctrl.Add(__cell1)
        Dim __cell2 As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control7()
        __ctrl.Add(__cell2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRPreview() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRPreview = __ctrl
        __ctrl.ID = "TRPreview"
        __ctrl.Visible = False
        Me.__BuildControl__control5(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_dynamicforms_formbuilder_slider_ascx)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManagerProxy1()
        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl2 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl3 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl4 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl5 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl6 As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl7 As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim __ctrl8 As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim __ctrl9 As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlLabelMinValue()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControlNumericTextBoxMinValue()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlLabelMaxValue()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControlNumericTextBoxMaxValue()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlLabelStepIncrement()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControlNumericTextBoxStepIncrement()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlCheckBoxHideSliderButtons()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControlLinkButtonPreview()
        __parser.AddParsedSubObject(__ctrl9)
        __ctrl10 = Me.__BuildControlTRPreview()
        __parser.AddParsedSubObject(__ctrl10)
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf)
        __w.Write(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(1).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(2).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(3).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(4).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            ")
        parameterContainer.Controls(5).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(6).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(7).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            ")
        parameterContainer.Controls(8).RenderControl(__w)
        __w.Write("</td>" & vbCrLf & "    </tr>" & vbCrLf & "    ")
        parameterContainer.Controls(9).RenderControl(__w)
        __w.Write(vbCrLf)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
