' Stand-in for the TeamSpeak server program and its query interface, which can't be had: each
' virtual voice server (a voice server record's id and a port) is kept as a file
' VoiceServers/<record id>-<port>.xml in the data folder, with whether it runs, its users, its
' tokens and its bans. Nothing listens on the port.
Imports System.Xml.Linq

Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public NotInheritable Class VoiceServerHost
        Private Sub New()
        End Sub

        Private Shared ReadOnly Lock As New Object()

        Private Shared Function FilePath(teamSpeakId As Integer, port As Integer) As String
            Dim folder As String = IO.Path.Combine(TCAdmin.SDK.Utility.GetDataFolder(), "VoiceServers")
            IO.Directory.CreateDirectory(folder)
            Return IO.Path.Combine(folder, String.Format("{0}-{1}.xml", teamSpeakId, port))
        End Function

        ''' <summary>Makes the virtual server (stopped, no users, tokens or bans) unless it exists.</summary>
        Public Shared Sub Create(teamSpeakId As Integer, port As Integer, slots As Integer)
            SyncLock Lock
                Dim path As String = FilePath(teamSpeakId, port)
                If IO.File.Exists(path) Then Return
                Dim server As New VirtualVoiceServer(teamSpeakId, port, New XElement("VoiceServer", New XAttribute("Slots", slots), New XAttribute("Running", False)))
                server.Save()
            End SyncLock
        End Sub

        ''' <summary>The virtual server; Nothing when the program has none on that port.</summary>
        Public Shared Function GetServer(teamSpeakId As Integer, port As Integer) As VirtualVoiceServer
            SyncLock Lock
                Dim path As String = FilePath(teamSpeakId, port)
                If Not IO.File.Exists(path) Then Return Nothing
                Return New VirtualVoiceServer(teamSpeakId, port, XElement.Load(path))
            End SyncLock
        End Function

        Public Shared Sub Delete(teamSpeakId As Integer, port As Integer)
            SyncLock Lock
                IO.File.Delete(FilePath(teamSpeakId, port))
            End SyncLock
        End Sub

        Friend Shared Sub Write(teamSpeakId As Integer, port As Integer, data As XElement)
            SyncLock Lock
                data.Save(FilePath(teamSpeakId, port))
            End SyncLock
        End Sub
    End Class
End Namespace
