' Stand-in for the SDK's web utility functions (TCAdmin.SDK.Web.Utility).
Imports System.Web.UI

Namespace TCAdmin.SDK.Web
    Public Class Utility
        ''' <summary>The control of the ID anywhere in the current page, or Nothing.</summary>
        Public Shared Function FindControlById(id As String) As Control
            Return Find(TryCast(System.Web.HttpContext.Current.Handler, Control), id)
        End Function

        Private Shared Function Find(parent As Control, id As String) As Control
            If parent Is Nothing Then Return Nothing
            If parent.ID = id Then Return parent
            For Each child As Control In parent.Controls
                Dim found As Control = Find(child, id)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function
    End Class
End Namespace
