' Stand-in for the game-tracker site that the game-hosting SDK talks to (game types, banners): the
' site can't be had here. Its list of game types was never downloaded, so none is offered, and asking
' the site for it fails as a site that can't be reached. A game's banner settings are kept with the
' game (Objects.Game.GameTracker*); a banner draws only the custom code set there.
Namespace TCAdmin.GameHosting.SDK
    Public Class GameTracker
        ''' <summary>The game types the site supports (key: the site's name of the type, value: its display name).</summary>
        Public Shared Function GetGameTypes() As Dictionary(Of String, String)
            Return New Dictionary(Of String, String)()
        End Function

        ''' <summary>Downloads the site's game types; the site can't be reached.</summary>
        Public Shared Sub DownloadGameTypes()
            Throw New System.Net.WebException("The game-tracker site can't be reached.", System.Net.WebExceptionStatus.ConnectFailure)
        End Sub

        ''' <summary>A banner's code with the service's address put in for $[IpAddress] and $[Port].</summary>
        Public Shared Function BannerCode(customCode As String, ipAddress As String, port As Integer) As String
            Return If(customCode, String.Empty).Replace("$[IpAddress]", ipAddress).Replace("$[Port]", port.ToString(Globalization.CultureInfo.InvariantCulture))
        End Function
    End Class
End Namespace
