' Stand-in for the UI library's number format (Telerik.Web.UI.NumberFormatSettings). DecimalDigits
' below zero leaves the number's digits as typed.
Namespace Telerik.Web.UI
    Public Class NumberFormatSettings
        Public Property GroupSeparator As String = ","
        Public Property DecimalDigits As Integer = -1
    End Class
End Namespace
