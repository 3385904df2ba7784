Imports System.Globalization
Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's slider (~/Interface/Base/UserControls/DynamicForms/FormViewer/Slider.ascx):
    ''' a range input from the item's minimum to its maximum by its step; the value is the number chosen.
    ''' </summary>
    Public Class Slider1
        Inherits FormViewerItem

        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TDSelected As HtmlTableCell
        Protected WithEvents LabelSlider As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDLabel As HtmlTableCell
        Protected WithEvents LabelSliderValue As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Slider1 As Telerik.Web.UI.RadSlider

        Private ReadOnly _input As New HtmlInputText("range") With {.ID = "SliderValue"}

        Public Overrides Sub LoadItem()
            ShowLabel(Me.LabelSlider)
            _input.Attributes("min") = Me.Item.GetSetting("NumericTextBoxMinValue", "0")
            _input.Attributes("max") = Me.Item.GetSetting("NumericTextBoxMaxValue", "100")
            _input.Attributes("step") = Me.Item.GetSetting("NumericTextBoxStepIncrement", "1")
            _input.Attributes("oninput") = "document.getElementById('" & Me.LabelSliderValue.ClientID & "').innerHTML=this.value;"
            If Not Me.Slider1.Controls.Contains(_input) Then Me.Slider1.Controls.Add(_input)
            If _input.Value.Length = 0 Then _input.Value = _input.Attributes("min")
        End Sub

        Public Overrides Property Value As String
            Get
                Return _input.Value
            End Get
            Set(value As String)
                _input.Value = value
            End Set
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.LabelSliderValue.Text = _input.Value
        End Sub
    End Class
End Namespace
