' Stand-in for a virtual voice server of the TeamSpeak server program (see VoiceServerHost): it
' runs or not, has its slots and settings; its users, tokens and bans are VoiceServerItem objects
' with its record id and port; its channels are the same few for every virtual server.
Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public Class VirtualVoiceServer
        Inherits VoiceServerItem

        Public Property Slots As Integer
            Get
                Return CInt(If(GetValue("Slots"), "0"))
            End Get
            Set(value As Integer)
                SetValue("Slots", value)
            End Set
        End Property

        ''' <summary>Its other settings by name: WelcomeMessage, Password, UploadQuota, DownloadQuota, and a version-2 server's ServerType, WebPostPostUrl, WebPostLinkUrl and Codecs.</summary>
        Public Property Setting(name As String) As String
            Get
                Return GetText("Setting." & name)
            End Get
            Set(value As String)
                SetText("Setting." & name, value)
            End Set
        End Property

        Public ReadOnly Property Channels As VoiceServerGroup()
            Get
                Return VoiceServerGroup.Channels
            End Get
        End Property

        Public ReadOnly Property Running As Boolean
            Get
                Return GetValue("Running") = Boolean.TrueString
            End Get
        End Property

        Public Sub Start()
            SetValue("Running", True)
            Save()
        End Sub

        Public Sub [Stop]()
            SetValue("Running", False)
            Save()
        End Sub

        ''' <summary>Its users, tokens or bans.</summary>
        Public Function GetItems(Of T As {VoiceServerItem, New})() As List(Of T)
            Return GetList(Of T)().FindAll(Function(i) i.TeamSpeakId = Me.TeamSpeakId AndAlso i.Port = Me.Port)
        End Function

        Protected Overrides ReadOnly Property ShownColumns As String()
            Get
                Return {"TeamSpeakId", "Port", "Running"}
            End Get
        End Property

        ''' <summary>A new user, token or ban of this server, not saved yet.</summary>
        Public Function NewItem(Of T As {VoiceServerItem, New})() As T
            Return New T With {.TeamSpeakId = Me.TeamSpeakId, .Port = Me.Port}
        End Function
    End Class
End Namespace
