' Stand-in for a ban of a virtual voice server (see VoiceServerHost): an IP address kept out for
' some minutes, or for good (0 minutes).
Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public Class VoiceServerBan
        Inherits VoiceServerItem

        Public Property IpAddress As String
            Get
                Return GetText("IpAddress")
            End Get
            Set(value As String)
                SetText("IpAddress", value)
            End Set
        End Property

        Public Property Minutes As Integer
            Get
                Return CInt(If(GetValue("Minutes"), "0"))
            End Get
            Set(value As Integer)
                SetValue("Minutes", value)
            End Set
        End Property

        Protected Overrides ReadOnly Property ShownColumns As String()
            Get
                Return {"IpAddress", "Minutes", "CreatedOn"}
            End Get
        End Property
    End Class
End Namespace
