' Stand-in for the UI library's number format (Telerik.Web.UI.NumberFormatSettings). DecimalDigits
' below zero leaves the number's digits as typed.
Namespace Telerik.Web.UI
    Public Class NumberFormatSettings
        Public Property GroupSeparator As String = ","
        Public Property DecimalDigits As Integer = -1
        ''' <summary>Whether the browser-side box rounds a number with more digits than DecimalDigits (the server always does).</summary>
        Public Property AllowRounding As Boolean = True
    End Class
End Namespace
