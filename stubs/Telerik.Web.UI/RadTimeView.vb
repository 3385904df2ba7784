' Stand-in for the UI library's time list of a date and time picker (Telerik.Web.UI.RadTimeView):
' its settings only; the stand-in picker takes the time typed with the date.
Namespace Telerik.Web.UI
    Public Class RadTimeView
        Public Property HeaderText As String
    End Class
End Namespace
