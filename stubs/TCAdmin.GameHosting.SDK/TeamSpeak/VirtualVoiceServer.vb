' Stand-in for a virtual voice server of the TeamSpeak server program (see VoiceServerHost): it
' runs or not; its users, tokens and bans are VoiceServerItem objects with its record id and port.
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public Class VirtualVoiceServer
        Inherits ObjectBase

        Public Property TeamSpeakId As Integer
            Get
                Return CInt(If(GetValue("TeamSpeakId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("TeamSpeakId", value)
            End Set
        End Property

        Public Property Port As Integer
            Get
                Return CInt(If(GetValue("Port"), "0"))
            End Get
            Set(value As Integer)
                SetValue("Port", value)
            End Set
        End Property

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

        ''' <summary>A new user, token or ban of this server, not saved yet.</summary>
        Public Function NewItem(Of T As {VoiceServerItem, New})() As T
            Return New T With {.TeamSpeakId = Me.TeamSpeakId, .Port = Me.Port}
        End Function
    End Class
End Namespace
