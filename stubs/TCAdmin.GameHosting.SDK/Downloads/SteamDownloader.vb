' Stand-in for the Steam content download (the Steam console client updating a game's files from
' Steam's servers), an outside service that can't be had here: an update downloads nothing and says
' so, naming what it was asked.
Namespace TCAdmin.GameHosting.SDK.Downloads
    Public NotInheritable Class SteamDownloader
        Private Sub New()
        End Sub

        ''' <summary>Updates the Steam app in the folder (of a server); returns what was done.</summary>
        Public Shared Function Update(appId As Integer, folder As String, validate As Boolean, login As String) As String
            Return String.Format("Steam update of app {0} in {1} (login {2}{3}): Steam's servers can't be reached here, nothing was downloaded.",
                                 appId, folder, If(String.IsNullOrEmpty(login), "anonymous", login), If(validate, ", validated", String.Empty))
        End Function
    End Class
End Namespace
