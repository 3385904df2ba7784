' Stand-in for the upload library's progress bar (Brettle.Web.NeatUpload.ProgressBar). Its progress
' comes from the library's upload module and progress page (Url), which can't be had: it draws
' nothing, and the upload runs without it.
Namespace Brettle.Web.NeatUpload
    Public Class ProgressBar
        Inherits System.Web.UI.Control

        Public Property Inline As Boolean
        ''' <summary>The IDs of the controls that start an upload.</summary>
        Public Property Triggers As String
        Public Property Url As String
    End Class
End Namespace
