' Stand-in for what the TeamSpeak server program keeps in a virtual voice server (see
' VoiceServerHost): a user, token or ban, with the voice server record's id and the port of its
' virtual server; a grid of them shows some of their properties.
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
