' Stand-in for a virtual voice server of the TeamSpeak server program (see VoiceServerHost): it
' runs or not, and keeps its users, tokens and bans as rows of named values, each row with an Id.
' Every change is written at once.
Imports System.Xml.Linq

Namespace TCAdmin.GameHosting.SDK.TeamSpeak
    Public Class VirtualVoiceServer
        Private ReadOnly _data As XElement

        Friend Sub New(teamSpeakId As Integer, port As Integer, data As XElement)
            Me.TeamSpeakId = teamSpeakId
            Me.Port = port
            _data = data
        End Sub

        Public ReadOnly Property TeamSpeakId As Integer
        Public ReadOnly Property Port As Integer

        Public ReadOnly Property Running As Boolean
            Get
                Return CBool(_data.Attribute("Running"))
            End Get
        End Property

        Public Sub Start()
            _data.SetAttributeValue("Running", True)
            Save()
        End Sub

        Public Sub [Stop]()
            _data.SetAttributeValue("Running", False)
            Save()
        End Sub

        ''' <summary>The rows of a list ("User", "Token", "Ban"), each its values by name.</summary>
        Public Function GetRows(kind As String) As List(Of Dictionary(Of String, String))
            Return _data.Elements(kind).Select(Function(e) e.Attributes().ToDictionary(Function(a) a.Name.LocalName, Function(a) a.Value)).ToList()
        End Function

        ''' <summary>Adds a row, or changes the row with the values' Id; gives the row's id.</summary>
        Public Function SetRow(kind As String, values As Dictionary(Of String, String)) As Integer
            Dim id As Integer
            Dim row As XElement = Nothing
            If values.ContainsKey("Id") AndAlso Integer.TryParse(values("Id"), id) Then row = FindRow(kind, id)
            If row Is Nothing Then
                id = 1 + _data.Elements().Select(Function(e) CInt(e.Attribute("Id"))).DefaultIfEmpty(0).Max()
                row = New XElement(kind, New XAttribute("Id", id))
                _data.Add(row)
            End If
            For Each value As KeyValuePair(Of String, String) In values
                If value.Key <> "Id" Then row.SetAttributeValue(value.Key, value.Value)
            Next
            Save()
            Return id
        End Function

        Public Sub DeleteRow(kind As String, id As Integer)
            Dim row As XElement = FindRow(kind, id)
            If row Is Nothing Then Return
            row.Remove()
            Save()
        End Sub

        Private Function FindRow(kind As String, id As Integer) As XElement
            Return _data.Elements(kind).FirstOrDefault(Function(e) CInt(e.Attribute("Id")) = id)
        End Function

        Friend Sub Save()
            VoiceServerHost.Write(Me.TeamSpeakId, Me.Port, _data)
        End Sub
    End Class
End Namespace
