' Stand-in for the BukGet plug-in site that the game-hosting SDK reads plug-ins from: the site can't
' be had here, and asking it fails as a site that can't be reached.
Namespace TCAdmin.GameHosting.SDK
    Public Class BukGet
        ''' <summary>The plug-in categories of the server type; the site can't be reached.</summary>
        Public Shared Function GetCategories(serverType As String) As List(Of String)
            Throw New System.Net.WebException("The BukGet site can't be reached.", System.Net.WebExceptionStatus.ConnectFailure)
        End Function
    End Class
End Namespace
