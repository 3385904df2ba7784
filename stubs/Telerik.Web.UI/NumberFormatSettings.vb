' Stand-in for the UI library's number format (Telerik.Web.UI.NumberFormatSettings). DecimalDigits
' below zero leaves the number's digits as typed.
Namespace Telerik.Web.UI
    Public Class NumberFormatSettings
        Public Property GroupSeparator As String = ","
        Public Property DecimalDigits As Integer = -1
        ''' <summary>Whether a number typed with more digits is rounded (the stand-in box rounds to DecimalDigits in any case).</summary>
        Public Property AllowRounding As Boolean
    End Class
End Namespace
