' Stand-in for the Punkbuster update download (the anti-cheat's files fetched from its maker's
' servers), an outside service that can't be had here: an update downloads nothing and says so,
' naming what it was asked.
Namespace TCAdmin.GameHosting.SDK.Downloads
    Public NotInheritable Class PunkbusterDownloader
        Private Sub New()
        End Sub

        ''' <summary>Updates the Punkbuster files in the folder (of a server) from the address given; returns what was done.</summary>
        Public Shared Function Update(url As String, folder As String) As String
            Return String.Format("Punkbuster update from {0} in {1}: the update servers can't be reached here, nothing was downloaded.", url, folder)
        End Function
    End Class
End Namespace
