' Stand-in for the maker's update server (TCAdmin.SDK.Update.UpdateServer), which can't be had:
' asking it for updates always fails as a server that can't be reached does.
Namespace TCAdmin.SDK.Update
    Public Class UpdateServer
        ''' <summary>Asks the update server for the updates newer than the version; throws a WebException, as it can't be reached.</summary>
        Public Shared Sub CheckForUpdates(currentVersion As Version)
            Throw New Net.WebException("The update server could not be reached.", Net.WebExceptionStatus.ConnectFailure)
        End Sub
    End Class
End Namespace
