' Stand-in for what the TeamSpeak server program keeps (see VoiceServerHost): a virtual voice
' server, or a user, token or ban of one, with the voice server record's id and the virtual
' server's port; a grid of them shows some of their properties.
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public MustInherit Class VoiceServerItem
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

        Protected Function GetText(name As String) As String
            Return If(GetValue(name), String.Empty)
        End Function

        Protected Sub SetText(name As String, value As String)
            SetValue(name, value)
        End Sub

        ''' <summary>The properties a grid of them shows until the user chooses.</summary>
        Protected MustOverride ReadOnly Property ShownColumns As String()

        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            columns.ForEach(Sub(c) c.Shown = Me.ShownColumns.Contains(c.Name))
            Return columns
        End Function
    End Class
End Namespace
