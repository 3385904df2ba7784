Imports System.Globalization
Imports System.Web.UI.HtmlControls

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the form viewer's numeric text box (~/Interface/Base/UserControls/DynamicForms/FormViewer/NumericTextBox.ascx):
    ''' a number between the item's minimum and maximum with its decimal digits; the value is the
    ''' number written with the item's decimal separator (all decimal digits with "Write all decimals").
    ''' </summary>
    Public Class NumericTextBox1
        Inherits FormViewerItem

        Protected WithEvents CheckBoxSelected As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TDSelected As HtmlTableCell
        Protected WithEvents LabelNumericTextBox As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TDLabel As HtmlTableCell
        Protected WithEvents NumericTextBoxItem As TCAdmin.SDK.Web.UI.NumericTextBox

        Public Overrides Sub LoadItem()
            ShowLabel(Me.LabelNumericTextBox)
            Me.NumericTextBoxItem.MinValue = ToNumber(Me.Item.GetSetting("NumericTextBoxMinValue"), Double.MinValue)
            Me.NumericTextBoxItem.MaxValue = ToNumber(Me.Item.GetSetting("NumericTextBoxMaxValue"), Double.MaxValue)
            Me.NumericTextBoxItem.NumberFormat.DecimalDigits = ToInteger(Me.Item.GetSetting("NumericTextBoxDecimalDigits"), 0)
            Dim maxLength As Integer = ToInteger(Me.Item.GetSetting("NumericTextBoxMaxLength"), 0)
            If maxLength > 0 Then Me.NumericTextBoxItem.MaxLength = maxLength
        End Sub

        Public Overrides Property Value As String
            Get
                If Not Me.NumericTextBoxItem.Value.HasValue Then Return ""
                Dim digits As Integer = Me.NumericTextBoxItem.NumberFormat.DecimalDigits
                Dim format As String = If(Me.Item.GetSetting("CheckBoxWriteAllDecimals") = "True", "F" & digits, "0." & New String("#"c, Math.Max(digits, 0)))
                Dim separator As String = Me.Item.GetSetting("TextBoxDecimalSeparator", ".")
                Return Me.NumericTextBoxItem.Value.Value.ToString(format, CultureInfo.InvariantCulture).Replace(".", If(separator.Length = 0, ".", separator))
            End Get
            Set(value As String)
                Dim number As Double
                Me.NumericTextBoxItem.Value = If(Double.TryParse(value.Replace(Me.Item.GetSetting("TextBoxDecimalSeparator", "."), "."), NumberStyles.Float, CultureInfo.InvariantCulture, number), number, New Double?())
            End Set
        End Property

        Private Shared Function ToNumber(text As String, defaultValue As Double) As Double
            Dim number As Double
            Return If(Double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, number), number, defaultValue)
        End Function
    End Class
End Namespace
