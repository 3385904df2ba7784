' Stand-in for the SDK's date and time picker (TCAdmin.SDK.Web.UI.DateTimePicker): a text box that
' holds the date and time as yyyy-MM-dd HH:mm; SelectedDate is Nothing while it holds none.
Imports System.Globalization

Namespace TCAdmin.SDK.Web.UI
    Public Class DateTimePicker
        Inherits System.Web.UI.WebControls.TextBox

        Private Const Format As String = "yyyy-MM-dd HH:mm"

        Public ReadOnly Property TimeView As New Telerik.Web.UI.RadTimeView()

        Public Property SelectedDate As Date?
            Get
                Dim value As Date
                If Date.TryParseExact(Me.Text.Trim(), Format, CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then Return value
                Return Nothing
            End Get
            Set(value As Date?)
                Me.Text = If(value.HasValue, value.Value.ToString(Format, CultureInfo.InvariantCulture), String.Empty)
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As System.Web.UI.HtmlTextWriter)
            writer.AddAttribute("placeholder", Format.ToLowerInvariant())
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class
End Namespace
