' Part of the object store stand-in (see ObjectBase): the error of a store that can't be read (a
' class's file that isn't the store's XML, or a data folder that can't be read), which the
' application class shows with the error page that reads nothing from the store.
Namespace TCAdmin.SDK.Objects
    Public Class StoreException
        Inherits Exception

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class
End Namespace
