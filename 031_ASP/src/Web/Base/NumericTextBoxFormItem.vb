Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's numeric text box settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/NumericTextBox.ascx):
    ''' the kind of number, its range, length, decimal digits and separators, patterns and step; Preview shows a box with these settings.
    ''' </summary>
    Public Class NumericTextBoxFormItem
        Inherits FormBuilderItem

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelNumericType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListNumericType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMinValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMinValue As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxValue As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxLength As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxLength As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDedimalDigits As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxDecimalDigits As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelDecimalSeparator As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDecimalSeparator As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelGroupSeparator As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxGroupSeparator As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelGroupSize As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxGroupSize As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelNegativePattern As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxNegativePattern As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelPositivePattern As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPositivePattern As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelStepIncrement As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxStepIncrement As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxShowSpinButtons As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxWriteAllDecimals As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LinkButtonPreview As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelPreview As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxPreview As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents TRPreview As HtmlTableRow

        Private Sub LinkButtonPreview_Click(sender As Object, e As EventArgs) Handles LinkButtonPreview.Click
            Me.TRPreview.Visible = True
            Me.NumericTextBoxPreview.MinValue = If(Me.NumericTextBoxMinValue.Value, Double.MinValue)
            Me.NumericTextBoxPreview.MaxValue = If(Me.NumericTextBoxMaxValue.Value, Double.MaxValue)
            Me.NumericTextBoxPreview.NumberFormat.DecimalDigits = CInt(If(Me.NumericTextBoxDecimalDigits.Value, 0))
        End Sub
    End Class
End Namespace
