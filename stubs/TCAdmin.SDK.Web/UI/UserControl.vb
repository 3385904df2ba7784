' Stand-in for the SDK's user control base class (TCAdmin.SDK.Web.UI.UserControl). The compiled
' controls' string resource is not in the files: reading it gives nothing, and a literal drawn from
' it is empty.
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class UserControl
        Inherits System.Web.UI.UserControl

        Public Shadows Function ReadStringResource() As Object
            Return Nothing
        End Function

        Protected Shadows Sub SetStringResourcePointer(stringResourcePointer As Object, maxResourceOffset As Integer)
        End Sub

        Protected Shadows Function CreateResourceBasedLiteralControl(offset As Integer, size As Integer, fAsciiOnly As Boolean) As LiteralControl
            Return New LiteralControl(String.Empty)
        End Function

        Protected Shadows Sub WriteUTF8ResourceString(output As HtmlTextWriter, offset As Integer, size As Integer, fAsciiOnly As Boolean)
        End Sub
    End Class
End Namespace
