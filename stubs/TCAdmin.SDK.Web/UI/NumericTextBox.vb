' Stand-in for the SDK's numeric text box (TCAdmin.SDK.Web.UI.NumericTextBox): a text box that
' takes numbers only, kept between MinValue and MaxValue and rounded to the number format's
' decimal digits; EmptyMessage shows while it is empty.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class NumericTextBox
        Inherits Telerik.Web.UI.RadInputControl

        Public Property EmptyMessage As String
        Public Property MinValue As Double = Double.MinValue
        Public Property MaxValue As Double = Double.MaxValue
        ''' <summary>What the box selects when it gets the focus, a browser-side setting.</summary>
        Public Property SelectionOnFocus As Telerik.Web.UI.SelectionOnFocus
        Public ReadOnly Property NumberFormat As New Telerik.Web.UI.NumberFormatSettings()

        ''' <summary>The number in the box; Nothing while it is empty.</summary>
        Public Property Value As Double?
            Get
                Dim number As Double
                If Double.TryParse(Me.Text, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, number) Then Return number
                Return Nothing
            End Get
            Set(value As Double?)
                Me.Text = If(value.HasValue, value.Value.ToString("R", CultureInfo.CurrentCulture), String.Empty)
            End Set
        End Property

        Protected Overrides Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean
            Dim changed As Boolean = MyBase.LoadPostData(postDataKey, postCollection)
            Dim text As String = Me.Text.Trim()
            Dim value As Double
            If text.Length = 0 Then Return changed
            If Not Double.TryParse(text, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, value) Then
                Me.Text = String.Empty
                Return True
            End If
            Dim kept As Double = Math.Min(Math.Max(value, Me.MinValue), Me.MaxValue)
            If Me.NumberFormat.DecimalDigits >= 0 Then kept = Math.Round(kept, Math.Min(Me.NumberFormat.DecimalDigits, 15))
            If kept <> value Then Me.Text = kept.ToString("R", CultureInfo.CurrentCulture)
            Return changed
        End Function

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Not String.IsNullOrEmpty(Me.EmptyMessage) Then writer.AddAttribute("placeholder", Me.EmptyMessage)
        End Sub
    End Class
End Namespace
