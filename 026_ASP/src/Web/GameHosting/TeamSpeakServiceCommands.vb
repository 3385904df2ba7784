Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.TeamSpeak

Namespace Web.GameHosting
    ''' <summary>
    ''' What the voice service's home, the voice services grid's manager column and the manager
    ''' callback share: a command (Start, Stop, Restart) for the voice service of a voice server
    ''' record's id and a port ("id|port", as the links' CommandArgument), carried out by the voice
    ''' server program, and the service's status as they show it.
    ''' </summary>
    Public Module TeamSpeakServiceCommands
        ''' <summary>The voice service of "id|port"; Nothing when there is none. A signed-in user who may not open it gets 403 (as a game service's, Service.CheckAccess).</summary>
        Public Function FindService(argument As String) As TeamSpeakService
            Dim parts As String() = If(argument, String.Empty).Split("|"c)
            Dim teamSpeakId, port As Integer
            If parts.Length <> 2 OrElse Not Integer.TryParse(parts(0), teamSpeakId) OrElse Not Integer.TryParse(parts(1), port) Then Return Nothing
            Dim found As TeamSpeakService = TeamSpeakService.Find(teamSpeakId, port)
            If found IsNot Nothing Then Service.CheckAccess(found.UserId)
            Return found
        End Function

        ''' <summary>Carries the command out; False when the service or its virtual server is not there, the command is unknown, or it starts a suspended service.</summary>
        Public Function Execute(command As String, service As TeamSpeakService) As Boolean
            Dim server As VirtualVoiceServer = If(service Is Nothing, Nothing, service.VirtualServer)
            If server Is Nothing OrElse (service.Suspended AndAlso command <> "Stop") Then Return False
            Select Case command
                Case "Start", "Restart"
                    server.Stop()
                    server.Start()
                Case "Stop"
                    server.Stop()
                Case Else
                    Return False
            End Select
            Return True
        End Function

        ''' <summary>Running, Stopped, or Unknown when the voice server program has no such server.</summary>
        Public Function GetStatus(service As TeamSpeakService) As String
            Dim server As VirtualVoiceServer = If(service Is Nothing, Nothing, service.VirtualServer)
            If server Is Nothing Then Return "Unknown"
            Return If(server.Running, "Running", "Stopped")
        End Function
    End Module
End Namespace
