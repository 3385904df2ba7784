' Stand-in for the SDK's XML value bag (TCAdmin.SDK.Database.XmlField): named values kept as one
' XML file (<Values><Value Name="...">text</Value>...</Values>), as a theme's Theme.config is.
Imports System.Xml

Namespace TCAdmin.SDK.Database
    Public Class XmlField
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The names of the values, in the order they were set.</summary>
        Public ReadOnly Property Keys As List(Of String)
            Get
                Return _values.Keys.ToList()
            End Get
        End Property

        ''' <summary>The value of the name, or Nothing.</summary>
        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(name)
            End Get
        End Property

        Public Function GetValue(name As String, Optional defaultValue As Object = Nothing) As Object
            Dim value As Object = Nothing
            Return If(_values.TryGetValue(name, value), value, defaultValue)
        End Function

        ''' <summary>Sets the value of the name; Nothing removes it.</summary>
        Public Sub SetValue(name As String, value As Object)
            If value Is Nothing Then
                _values.Remove(name)
            Else
                _values(name) = value
            End If
        End Sub

        Public Sub LoadFromFile(path As String)
            Dim document As New XmlDocument()
            document.Load(path)
            For Each value As XmlElement In document.DocumentElement.SelectNodes("Value")
                _values(value.GetAttribute("Name")) = value.InnerText
            Next
        End Sub

        Public Sub SaveToFile(path As String)
            Using writer As XmlWriter = XmlWriter.Create(path, New XmlWriterSettings With {.Indent = True})
                writer.WriteStartElement("Values")
                For Each value As KeyValuePair(Of String, Object) In _values
                    writer.WriteStartElement("Value")
                    writer.WriteAttributeString("Name", value.Key)
                    writer.WriteString(Convert.ToString(value.Value, Globalization.CultureInfo.InvariantCulture))
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()
            End Using
        End Sub
    End Class
End Namespace
