' Stand-in for a server group, channel group or channel of a virtual voice server, as the TeamSpeak
' server program lists them (see VoiceServerHost): each new virtual server has the same ones.
Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public Class VoiceServerGroup
        Public Sub New(id As Integer, name As String)
            Me.Id = id
            Me.Name = name
        End Sub

        Public ReadOnly Property Id As Integer
        Public ReadOnly Property Name As String

        Public Shared ReadOnly ServerGroups As VoiceServerGroup() = {New VoiceServerGroup(1, "Server Admin"), New VoiceServerGroup(2, "Normal"), New VoiceServerGroup(3, "Guest")}
        Public Shared ReadOnly ChannelGroups As VoiceServerGroup() = {New VoiceServerGroup(1, "Channel Admin"), New VoiceServerGroup(2, "Operator"), New VoiceServerGroup(3, "Guest")}
        Public Shared ReadOnly Channels As VoiceServerGroup() = {New VoiceServerGroup(1, "Default Channel")}
    End Class
End Namespace
