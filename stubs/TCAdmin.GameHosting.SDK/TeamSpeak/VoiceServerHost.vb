' Stand-in for the TeamSpeak server program and its query interface, which can't be had: its
' virtual voice servers (VirtualVoiceServer, known by the voice server record's id and a port) and
' their users, tokens and bans (VoiceServerItem) are kept in the object store. Nothing listens on
' the port.
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public NotInheritable Class VoiceServerHost
        Private Sub New()
        End Sub

        ''' <summary>Makes the virtual server (stopped, with no users, tokens or bans, with the record's default settings of its voice services) unless it exists.</summary>
        Public Shared Sub Create(teamSpeakId As Integer, port As Integer, slots As Integer)
            If GetServer(teamSpeakId, port) IsNot Nothing Then Return
            Dim server As New VirtualVoiceServer With {.TeamSpeakId = teamSpeakId, .Port = port, .Slots = slots}
            Dim record As Objects.TeamSpeakServer = ObjectBase.GetById(Of Objects.TeamSpeakServer)(teamSpeakId)
            If record IsNot Nothing Then
                For Each name As String In {"UploadQuota", "DownloadQuota", "WebPostPostUrl", "WebPostLinkUrl"}
                    server.Setting(name) = record.Setting(name)
                Next
                server.Setting("WelcomeMessage") = record.Setting(If(record.Version = 3, "TS3WelcomeMessage", "WelcomeMessage"))
            End If
            server.Save()
        End Sub

        ''' <summary>The virtual server; Nothing when the program has none on that port.</summary>
        Public Shared Function GetServer(teamSpeakId As Integer, port As Integer) As VirtualVoiceServer
            Return ObjectBase.GetList(Of VirtualVoiceServer)().Find(Function(s) s.TeamSpeakId = teamSpeakId AndAlso s.Port = port)
        End Function

        ''' <summary>Deletes the virtual server with its users, tokens and bans.</summary>
        Public Shared Sub Delete(teamSpeakId As Integer, port As Integer)
            Dim server As VirtualVoiceServer = GetServer(teamSpeakId, port)
            If server Is Nothing Then Return
            For Each item As VoiceServerItem In server.GetItems(Of VoiceServerUser)().Cast(Of VoiceServerItem)().Concat(server.GetItems(Of VoiceServerToken)()).Concat(server.GetItems(Of VoiceServerBan)())
                item.Delete()
            Next
            server.Delete()
        End Sub
    End Class
End Namespace
