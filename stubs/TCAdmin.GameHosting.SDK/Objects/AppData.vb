' Stand-in for the values that the SDK's programs keep with a game or a game service, by key (such
' as the game version the Steam updater last saw): kept in the object's AppData value as a query
' string. Nothing here sets them.
Namespace TCAdmin.GameHosting.SDK.Objects
    Public Class AppData
        Private ReadOnly _values As System.Collections.Specialized.NameValueCollection

        Public Sub New(stored As String)
            _values = System.Web.HttpUtility.ParseQueryString(If(stored, String.Empty))
        End Sub

        Public Function HasValue(key As String) As Boolean
            Return _values(key) IsNot Nothing
        End Function

        Default Public ReadOnly Property Item(key As String) As Object
            Get
                Return _values(key)
            End Get
        End Property
    End Class
End Namespace
