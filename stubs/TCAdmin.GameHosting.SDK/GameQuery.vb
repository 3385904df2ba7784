' Stand-in for the game-hosting SDK's game server query (TCAdmin.GameHosting.SDK.GameQuery): the
' query protocols a game may name, and a query of a game server. The game servers and their query
' programs can't be had here: every query answers as a server that does not respond.
Namespace TCAdmin.GameHosting.SDK
    Public Class GameQuery
        Public Shared ReadOnly Property Protocols As String() = {"Source", "GameSpy", "GameSpy4", "Quake3", "Unreal2", "Minecraft"}

        ''' <summary>Queries the game server at host:port with the protocol; the answer says whether it responded and what it told.</summary>
        Public Shared Function Query(host As String, port As Integer, protocol As String) As GameQueryResult
            Return New GameQueryResult With {.Host = host, .Port = port, .Protocol = protocol, .Responded = False}
        End Function
    End Class

    Public Class GameQueryResult
        Public Property Host As String
        Public Property Port As Integer
        Public Property Protocol As String
        Public Property Responded As Boolean
    End Class
End Namespace
