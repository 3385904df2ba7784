' Stand-in for the SDK's stored objects (TCAdmin.SDK.Objects.ObjectBase): each object is a bag of
' named values with an Id; the objects of one class are kept in one XML file named after the class
' in the data folder (Utility.GetDataFolder). A file is read once and written again on every save or
' delete; one lock guards all classes. The highest id given in a class is kept in its file (LastId),
' so that an id is never given again, even after its object is deleted. Each object keeps notes and who created and last changed it
' and when (set on save, from the signed-in user of the web session), and says which of its
' properties a grid of its class shows.
Imports System.Globalization
Imports System.IO
Imports System.Xml

Namespace TCAdmin.SDK.Objects
    Public MustInherit Class ObjectBase
        Private Shared ReadOnly StoreLock As New Object()
        Private Shared ReadOnly Tables As New Dictionary(Of Type, SortedDictionary(Of Integer, Dictionary(Of String, String)))
        Private Shared ReadOnly LastIds As New Dictionary(Of Type, Integer)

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

        Public Property Notes As String
            Get
                Return GetValue("Notes")
            End Get
            Set(value As String)
                SetValue("Notes", value)
            End Set
        End Property

        Public ReadOnly Property CreatedOn As Date
            Get
                Return GetDate("CreatedOn")
            End Get
        End Property

        ''' <summary>The id of the user who created the object (0: none signed in).</summary>
        Public ReadOnly Property CreatedBy As Integer
            Get
                Return CInt(If(GetValue("CreatedBy"), "0"))
            End Get
        End Property

        Public ReadOnly Property ModifiedOn As Date
            Get
                Return GetDate("ModifiedOn")
            End Get
        End Property

        Public ReadOnly Property ModifiedBy As Integer
            Get
                Return CInt(If(GetValue("ModifiedBy"), "0"))
            End Get
        End Property

        Public Sub Save()
            ' The web session keeps the signed-in user's id under this key (TCAdmin.SDK.Web.Session).
            Dim context As System.Web.HttpContext = System.Web.HttpContext.Current
            Dim userId As Object = If(context IsNot Nothing AndAlso context.Session IsNot Nothing, context.Session("__CurrentUserId"), Nothing)
            SetValue(If(Me.Id = 0, "CreatedOn", "ModifiedOn"), Date.UtcNow)
            SetValue(If(Me.Id = 0, "CreatedBy", "ModifiedBy"), If(userId, 0))
            SyncLock StoreLock
                Dim table As SortedDictionary(Of Integer, Dictionary(Of String, String)) = GetTable(Me.GetType())
                Dim stored As Type = StoredType(Me.GetType())
                Dim lastId As Integer = Math.Max(LastIds(stored), If(table.Count = 0, 0, table.Keys.Max()))
                If Me.Id = 0 Then Me.Id = lastId + 1
                LastIds(stored) = Math.Max(lastId, Me.Id)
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

        ''' <summary>All stored objects of the class, by id.</summary>
        Public Shared Function GetList(objectType As Type) As List(Of ObjectBase)
            SyncLock StoreLock
                Dim list As New List(Of ObjectBase)()
                For Each entry As KeyValuePair(Of Integer, Dictionary(Of String, String)) In GetTable(objectType)
                    list.Add(Create(objectType, entry.Key, entry.Value))
                Next
                Return list
            End SyncLock
        End Function

        Private Shared Function Create(Of T As {ObjectBase, New})(id As Integer, values As Dictionary(Of String, String)) As T
            Return DirectCast(Create(GetType(T), id, values), T)
        End Function

        Private Shared Function Create(objectType As Type, id As Integer, values As Dictionary(Of String, String)) As ObjectBase
            Dim item As ObjectBase = DirectCast(Activator.CreateInstance(objectType), ObjectBase)
            item.Id = id
            item._values = New Dictionary(Of String, String)(values)
            Return item
        End Function

        ''' <summary>
        ''' The columns a grid of this class offers: one for each public property of a plain type
        ''' (text, number, yes/no, date, enum); those the class declares itself are shown until the
        ''' user chooses, the ones every object has (id, notes, created, modified) are offered only.
        ''' </summary>
        Public Overridable Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As New List(Of GridColumnInfo)()
            For Each p As Reflection.PropertyInfo In Me.GetType().GetProperties()
                Dim t As Type = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                If Not p.CanRead OrElse p.GetIndexParameters().Length > 0 OrElse Not (t.IsPrimitive OrElse t.IsEnum OrElse t Is GetType(String) OrElse t Is GetType(Date) OrElse t Is GetType(Decimal)) Then Continue For
                columns.Add(New GridColumnInfo(p.Name, Text.RegularExpressions.Regex.Replace(p.Name, "(?<=[a-z0-9])(?=[A-Z])", " "), p.DeclaringType IsNot GetType(ObjectBase)))
            Next
            Return columns
        End Function

        Private Shared Function FilePath(objectType As Type) As String
            Return Path.Combine(Utility.GetDataFolder(), objectType.FullName & ".xml")
        End Function

        ''' <summary>The class whose file keeps the objects of this class: the base class of one marked StoredWithBaseClass.</summary>
        Private Shared Function StoredType(objectType As Type) As Type
            Return If(objectType.IsDefined(GetType(StoredWithBaseClassAttribute), False), StoredType(objectType.BaseType), objectType)
        End Function

        Private Shared Function GetTable(objectType As Type) As SortedDictionary(Of Integer, Dictionary(Of String, String))
            objectType = StoredType(objectType)
            Dim table As SortedDictionary(Of Integer, Dictionary(Of String, String)) = Nothing
            If Tables.TryGetValue(objectType, table) Then Return table
            Dim file As String = FilePath(objectType)
            Dim document As XmlDocument
            Try
                document = If(IO.File.Exists(file), LoadFile(file), Nothing)
                table = If(document Is Nothing, New SortedDictionary(Of Integer, Dictionary(Of String, String))(), ReadTable(document))
            Catch ex As Exception
                Throw New StoreException(String.Format("The store of {0} can't be read: {1}", objectType.FullName, ex.Message), ex)
            End Try
            Tables(objectType) = table
            Dim lastId As Integer
            If document IsNot Nothing Then Integer.TryParse(document.DocumentElement.GetAttribute("LastId"), lastId)
            LastIds(objectType) = lastId
            Return table
        End Function

        Private Shared Function LoadFile(file As String) As XmlDocument
            Dim document As New XmlDocument()
            document.Load(file)
            Return document
        End Function

        Private Shared Function ReadTable(document As XmlDocument) As SortedDictionary(Of Integer, Dictionary(Of String, String))
            Dim table As New SortedDictionary(Of Integer, Dictionary(Of String, String))()
            For Each node As XmlElement In document.DocumentElement.SelectNodes("Object")
                Dim values As New Dictionary(Of String, String)()
                For Each value As XmlElement In node.SelectNodes("Value")
                    values(value.GetAttribute("Name")) = value.InnerText
                Next
                table(Integer.Parse(node.GetAttribute("Id"), CultureInfo.InvariantCulture)) = values
            Next
            Return table
        End Function

        ''' <summary>Every class the store holds, by its full name, with the values of its objects by id (to copy the store elsewhere).</summary>
        Public Shared Function GetStoredTables() As SortedDictionary(Of String, SortedDictionary(Of Integer, Dictionary(Of String, String)))
            SyncLock StoreLock
                Dim stored As New SortedDictionary(Of String, SortedDictionary(Of Integer, Dictionary(Of String, String)))()
                For Each file As String In Directory.GetFiles(Utility.GetDataFolder(), "*.xml")
                    Dim document As XmlDocument = LoadFile(file)
                    If document.DocumentElement.Name = "Objects" Then stored(document.DocumentElement.GetAttribute("Class")) = ReadTable(document)
                Next
                Return stored
            End SyncLock
        End Function

        Private Shared Sub WriteTable(objectType As Type, table As SortedDictionary(Of Integer, Dictionary(Of String, String)))
            objectType = StoredType(objectType)
            Dim file As String = FilePath(objectType)
            Dim temporary As String = file & ".tmp"
            Using writer As XmlWriter = XmlWriter.Create(temporary, New XmlWriterSettings With {.Indent = True})
                writer.WriteStartElement("Objects")
                writer.WriteAttributeString("Class", objectType.FullName)
                writer.WriteAttributeString("LastId", LastIds(objectType).ToString(CultureInfo.InvariantCulture))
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
