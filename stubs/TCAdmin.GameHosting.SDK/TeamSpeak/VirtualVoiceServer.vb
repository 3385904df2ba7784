' Stand-in for a virtual voice server of the TeamSpeak server program (see VoiceServerHost): it
' runs or not; its users, tokens and bans are VoiceServerItem objects with its record id and port.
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
