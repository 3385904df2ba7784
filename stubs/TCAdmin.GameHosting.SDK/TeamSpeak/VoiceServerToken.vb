' Stand-in for a privilege key (token) of a virtual voice server (see VoiceServerHost): a user who
' gives it joins its server group or channel group. The key is made when the token is first saved.
Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public Class VoiceServerToken
        Inherits VoiceServerItem

        Public ReadOnly Property Token As String
            Get
                Return GetText("Token")
            End Get
        End Property

        ''' <summary>0: a server group; 1: a channel group.</summary>
        Public Property TokenType As Integer
            Get
                Return CInt(If(GetValue("TokenType"), "0"))
            End Get
            Set(value As Integer)
                SetValue("TokenType", value)
            End Set
        End Property

        ''' <summary>The server group, or channel group, the token gives (VoiceServerGroup).</summary>
        Public Property GroupId As Integer
            Get
                Return CInt(If(GetValue("GroupId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("GroupId", value)
            End Set
        End Property

        ''' <summary>The channel of a channel group token.</summary>
        Public Property ChannelId As Integer
            Get
                Return CInt(If(GetValue("ChannelId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("ChannelId", value)
            End Set
        End Property

        Public ReadOnly Property GroupName As String
            Get
                Dim group As VoiceServerGroup = If(Me.TokenType = 1, VoiceServerGroup.ChannelGroups, VoiceServerGroup.ServerGroups).FirstOrDefault(Function(g) g.Id = Me.GroupId)
                Return If(group Is Nothing, String.Empty, group.Name)
            End Get
        End Property

        Public Property Description As String
            Get
                Return GetText("Description")
            End Get
            Set(value As String)
                SetText("Description", value)
            End Set
        End Property

        Public Shadows Sub Save()
            If Me.Token.Length = 0 Then SetText("Token", Convert.ToBase64String(Guid.NewGuid().ToByteArray()).TrimEnd("="c).Replace("/", "_").Replace("+", "-"))
            MyBase.Save()
        End Sub

        Protected Overrides ReadOnly Property ShownColumns As String()
            Get
                Return {"Token", "GroupName", "Description"}
            End Get
        End Property
    End Class
End Namespace
