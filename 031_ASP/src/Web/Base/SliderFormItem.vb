Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form builder's slider settings (~/Interface/Base/UserControls/DynamicForms/FormBuilder/Slider.ascx):
    ''' its range and step; Preview shows them.
    ''' </summary>
    Public Class SliderFormItem
        Inherits FormBuilderItem

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents LabelMinValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMinValue As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelMaxValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxMaxValue As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents LabelStepIncrement As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxStepIncrement As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxHideSliderButtons As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LinkButtonPreview As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LabelPreview As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSliderValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents SliderPreview As Telerik.Web.UI.RadSlider
        Protected WithEvents TRPreview As HtmlTableRow

        Private Sub LinkButtonPreview_Click(sender As Object, e As EventArgs) Handles LinkButtonPreview.Click
            Me.TRPreview.Visible = True
            Me.SliderPreview.Visible = True
            Me.LabelSliderValue.Text = String.Format("{0} - {1}, step {2}", Me.NumericTextBoxMinValue.Value, Me.NumericTextBoxMaxValue.Value, Me.NumericTextBoxStepIncrement.Value)
        End Sub
    End Class
End Namespace
