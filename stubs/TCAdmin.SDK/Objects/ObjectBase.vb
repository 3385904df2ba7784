' Stand-in for the SDK's stored objects (TCAdmin.SDK.Objects.ObjectBase): each object is a bag of
' named values with an Id; the objects of one class are kept in one XML file named after the class
' in the data folder (Utility.GetDataFolder). A file is read once and written again on every save or
' delete; one lock guards all classes.
Imports System.Globalization
Imports System.IO
Imports System.Xml

Namespace TCAdmin.SDK.Objects
    Public MustInherit Class ObjectBase
        Private Shared ReadOnly StoreLock As New Object()
        Private Shared ReadOnly Tables As New Dictionary(Of Type, SortedDictionary(Of Integer, Dictionary(Of String, String)))

        Private _values As New Dictionary(Of String, String)()

        ''' <summary>0 until the object is first saved.</summary>
        Public Property Id As Integer

        Protected Function GetValue(name As String) As String
            Dim value As String = Nothing
            _values.TryGetValue(name, value)
            Return value
        End Function

        Protected Sub SetValue(name As String, value As Object)
            If value Is Nothing Then
                _values.Remove(name)
            ElseIf TypeOf value Is Date Then
                _values(name) = CDate(value).ToUniversalTime().ToString("o", CultureInfo.InvariantCulture)
            Else
                _values(name) = Convert.ToString(value, CultureInfo.InvariantCulture)
            End If
        End Sub

        ''' <summary>A date value in universal time; Date.MinValue when unset.</summary>
        Protected Function GetDate(name As String) As Date
            Dim value As String = GetValue(name)
            Return If(value Is Nothing, Date.MinValue, Date.Parse(value, CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind).ToUniversalTime())
        End Function

        Public Sub Save()
            SyncLock StoreLock
                Dim table As SortedDictionary(Of Integer, Dictionary(Of String, String)) = GetTable(Me.GetType())
                If Me.Id = 0 Then Me.Id = If(table.Count = 0, 1, table.Keys.Max() + 1)
                table(Me.Id) = New Dictionary(Of String, String)(_values)
                WriteTable(Me.GetType(), table)
            End SyncLock
        End Sub

        Public Sub Delete()
            SyncLock StoreLock
                Dim table As SortedDictionary(Of Integer, Dictionary(Of String, String)) = GetTable(Me.GetType())
                If table.Remove(Me.Id) Then WriteTable(Me.GetType(), table)
            End SyncLock
        End Sub

        ''' <summary>The stored object of class T with this id, or Nothing.</summary>
        Public Shared Function GetById(Of T As {ObjectBase, New})(id As Integer) As T
            SyncLock StoreLock
                Dim values As Dictionary(Of String, String) = Nothing
                If Not GetTable(GetType(T)).TryGetValue(id, values) Then Return Nothing
                Return Create(Of T)(id, values)
            End SyncLock
        End Function

        ''' <summary>All stored objects of class T, by id.</summary>
        Public Shared Function GetList(Of T As {ObjectBase, New})() As List(Of T)
            SyncLock StoreLock
                Dim list As New List(Of T)()
                For Each entry As KeyValuePair(Of Integer, Dictionary(Of String, String)) In GetTable(GetType(T))
                    list.Add(Create(Of T)(entry.Key, entry.Value))
                Next
                Return list
            End SyncLock
        End Function

        Private Shared Function Create(Of T As {ObjectBase, New})(id As Integer, values As Dictionary(Of String, String)) As T
            Dim item As New T()
            item.Id = id
            item._values = New Dictionary(Of String, String)(values)
            Return item
        End Function

        Private Shared Function FilePath(objectType As Type) As String
            Return Path.Combine(Utility.GetDataFolder(), objectType.FullName & ".xml")
        End Function

        Private Shared Function GetTable(objectType As Type) As SortedDictionary(Of Integer, Dictionary(Of String, String))
            Dim table As SortedDictionary(Of Integer, Dictionary(Of String, String)) = Nothing
            If Tables.TryGetValue(objectType, table) Then Return table
            table = New SortedDictionary(Of Integer, Dictionary(Of String, String))()
            Dim file As String = FilePath(objectType)
            If IO.File.Exists(file) Then
                Dim document As New XmlDocument()
                document.Load(file)
                For Each node As XmlElement In document.DocumentElement.SelectNodes("Object")
                    Dim values As New Dictionary(Of String, String)()
                    For Each value As XmlElement In node.SelectNodes("Value")
                        values(value.GetAttribute("Name")) = value.InnerText
                    Next
                    table(Integer.Parse(node.GetAttribute("Id"), CultureInfo.InvariantCulture)) = values
                Next
            End If
            Tables(objectType) = table
            Return table
        End Function

        Private Shared Sub WriteTable(objectType As Type, table As SortedDictionary(Of Integer, Dictionary(Of String, String)))
            Dim file As String = FilePath(objectType)
            Dim temporary As String = file & ".tmp"
            Using writer As XmlWriter = XmlWriter.Create(temporary, New XmlWriterSettings With {.Indent = True})
                writer.WriteStartElement("Objects")
                writer.WriteAttributeString("Class", objectType.FullName)
                For Each entry As KeyValuePair(Of Integer, Dictionary(Of String, String)) In table
                    writer.WriteStartElement("Object")
                    writer.WriteAttributeString("Id", entry.Key.ToString(CultureInfo.InvariantCulture))
                    For Each value As KeyValuePair(Of String, String) In entry.Value
                        writer.WriteStartElement("Value")
                        writer.WriteAttributeString("Name", value.Key)
                        writer.WriteString(value.Value)
                        writer.WriteEndElement()
                    Next
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()
            End Using
            If IO.File.Exists(file) Then
                IO.File.Replace(temporary, file, Nothing)
            Else
                IO.File.Move(temporary, file)
            End If
        End Sub
    End Class
End Namespace
