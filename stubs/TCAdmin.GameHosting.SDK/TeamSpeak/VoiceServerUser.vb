' Stand-in for a user account of a virtual voice server (see VoiceServerHost).
Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public Class VoiceServerUser
        Inherits VoiceServerItem

        Public Property Name As String
            Get
                Return GetText("Name")
            End Get
            Set(value As String)
                SetText("Name", value)
            End Set
        End Property

        Public Property Password As String
            Get
                Return GetText("Password")
            End Get
            Set(value As String)
                SetText("Password", value)
            End Set
        End Property

        Public Property Description As String
            Get
                Return GetText("Description")
            End Get
            Set(value As String)
                SetText("Description", value)
            End Set
        End Property

        Public Property ServerAdmin As Boolean
            Get
                Return GetText("ServerAdmin") = Boolean.TrueString
            End Get
            Set(value As Boolean)
                SetValue("ServerAdmin", value)
            End Set
        End Property

        Protected Overrides ReadOnly Property ShownColumns As String()
            Get
                Return {"Name", "Description", "ServerAdmin"}
            End Get
        End Property
    End Class
End Namespace
