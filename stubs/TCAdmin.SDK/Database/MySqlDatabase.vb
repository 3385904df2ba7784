' Stand-in for the SDK's MySQL database access, through the MySqlConnector package: connects to a
' MySQL server named as "host" or "host:port", and copies the object store (ObjectBase's file store,
' which stands in for the panel's own database) into a MySQL database: one table a stored class,
' named after the class, with an Id column and a text column for each value its objects hold. A
' table of the same name is replaced. Every value goes in as a parameter.
Imports System.Text.RegularExpressions
Imports MySqlConnector

Namespace TCAdmin.SDK.Database
    Public NotInheritable Class MySqlDatabase
        Private Sub New()
        End Sub

        ''' <summary>An open connection to the database on the server ("host" or "host:port").</summary>
        Public Shared Function Open(server As String, user As String, password As String, database As String) As MySqlConnection
            Dim settings As New MySqlConnectionStringBuilder With {.Server = server, .UserID = user, .Password = password, .Database = database}
            Dim port As Match = Regex.Match(server, "^(.+):(\d+)$")
            If port.Success Then
                settings.Server = port.Groups(1).Value
                settings.Port = CUInt(port.Groups(2).Value)
            End If
            Dim connection As New MySqlConnection(settings.ConnectionString)
            connection.Open()
            Return connection
        End Function

        ''' <summary>
        ''' Copies every class of the object store into the database on the server; the statistical
        ''' data (classes whose name ends in Stats or Statistics) only when asked. Returns the number
        ''' of rows copied.
        ''' </summary>
        Public Shared Function CopyStore(server As String, user As String, password As String, database As String, loadStatistics As Boolean) As Integer
            Try
                Using connection As MySqlConnection = Open(server, user, password, database)
                    Return CopyStore(connection, loadStatistics)
                End Using
            Catch ex As MySqlException
                Throw New ApplicationException(String.Format("Could not copy the database to the MySQL server {0}: {1}", server, ex.Message))
            End Try
        End Function

        Private Shared Function CopyStore(connection As MySqlConnection, loadStatistics As Boolean) As Integer
            Dim rows As Integer = 0
            For Each table As KeyValuePair(Of String, SortedDictionary(Of Integer, Dictionary(Of String, String))) In Objects.ObjectBase.GetStoredTables()
                If Not loadStatistics AndAlso Regex.IsMatch(table.Key, "Stat(s|istics)$") Then Continue For
                Dim columns As List(Of String) = table.Value.Values.SelectMany(Function(values) values.Keys).Distinct().Where(Function(c) c <> "Id").ToList()
                Execute(connection, "DROP TABLE IF EXISTS " & Quote(table.Key))
                Execute(connection, "CREATE TABLE " & Quote(table.Key) & " (`Id` INT NOT NULL PRIMARY KEY" & String.Concat(columns.Select(Function(c) ", " & Quote(c) & " TEXT NULL")) & ") DEFAULT CHARSET=utf8mb4")
                Dim insert As String = "INSERT INTO " & Quote(table.Key) & " (`Id`" & String.Concat(columns.Select(Function(c) ", " & Quote(c))) &
                    ") VALUES (@p0" & String.Concat(columns.Select(Function(c, i) ", @p" & (i + 1))) & ")"
                For Each item As KeyValuePair(Of Integer, Dictionary(Of String, String)) In table.Value
                    Using command As New MySqlCommand(insert, connection)
                        command.Parameters.AddWithValue("@p0", item.Key)
                        For i As Integer = 0 To columns.Count - 1
                            Dim value As String = Nothing
                            command.Parameters.AddWithValue("@p" & (i + 1), If(item.Value.TryGetValue(columns(i), value), CObj(value), DBNull.Value))
                        Next
                        command.ExecuteNonQuery()
                    End Using
                    rows += 1
                Next
            Next
            Return rows
        End Function

        Private Shared Sub Execute(connection As MySqlConnection, sql As String)
            Using command As New MySqlCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>A name as a MySQL identifier.</summary>
        Private Shared Function Quote(name As String) As String
            Return "`" & name.Replace("`", "``") & "`"
        End Function
    End Class
End Namespace
