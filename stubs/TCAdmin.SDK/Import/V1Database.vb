' Stand-in for the database of the panel's version 1 (a Microsoft Access file or a MySQL server),
' which the imports of version-1 users and services read. Its tables, with the columns the imports
' use: USERS (USER_ID, USER_NAME, PASSWORD, FIRST_NAME, LAST_NAME, EMAIL1, BILLING_ID and PARENT_ID,
' the USER_ID of a sub user's main user, empty for a main user); SERVERS (SERVER_ID, DISPLAY_NAME)
' and their game services SERVICES (SERVICE_ID, SERVER_ID, USER_ID, SHORTNAME, SERVER_IP,
' SERVER_PORT, SLOTS, BILLING_ID); VOICE_SERVERS (VOICE_SERVER_ID, DISPLAY_NAME) and their voice
' services VOICE_SERVICES (VOICE_SERVER_ID, SERVER_PORT, USER_ID, SLOTS, BILLING_ID). A MySQL server
' is read through the MySqlConnector package. No Access driver runs here: an Access database is read
' from (and its deleted rows written back to) an XML export of it at the path the form names.
Imports System.Data
Imports MySqlConnector

Namespace TCAdmin.SDK.Import
    Public NotInheritable Class V1Database
        Private Sub New()
        End Sub

        Public Shared Function GetUsers(dbms As String, databaseFile As String, server As String, user As String, password As String, database As String) As DataTable
            Return GetTable(dbms, databaseFile, server, user, password, database, "USERS")
        End Function

        ''' <summary>A table of the version-1 database, every value as text (as the export gives it).</summary>
        Public Shared Function GetTable(dbms As String, databaseFile As String, server As String, user As String, password As String, database As String, table As String) As DataTable
            If dbms = "MYSQL" Then Return GetMySqlTable(server, user, password, database, table)
            Dim data As DataSet = ReadExport(databaseFile)
            If Not data.Tables.Contains(table) Then Throw New ApplicationException(String.Format("The database has no {0} table.", table.ToLowerInvariant().Replace("_", " ")))
            Return data.Tables(table)
        End Function

        ''' <summary>Deletes the rows of a table of the version-1 database, each given by the values of its key columns.</summary>
        Public Shared Sub DeleteRows(dbms As String, databaseFile As String, server As String, user As String, password As String, database As String, table As String, rows As IEnumerable(Of Dictionary(Of String, String)))
            If dbms = "MYSQL" Then
                Using connection As MySqlConnection = TCAdmin.SDK.Database.MySqlDatabase.Open(server, user, password, database)
                    For Each key As Dictionary(Of String, String) In rows
                        Using command As New MySqlCommand(String.Format("DELETE FROM {0} WHERE {1}", table, String.Join(" AND ", key.Keys.Select(Function(c, i) String.Format("{0} = @p{1}", c, i)))), connection)
                            For Each column As String In key.Keys
                                command.Parameters.AddWithValue("@p" & command.Parameters.Count, key(column))
                            Next
                            command.ExecuteNonQuery()
                        End Using
                    Next
                End Using
                Return
            End If
            Dim data As DataSet = ReadExport(databaseFile)
            For Each row As DataRow In data.Tables(table).Select()
                If rows.Any(Function(key) key.All(Function(k) Convert.ToString(row(k.Key)) = k.Value)) Then row.Delete()
            Next
            data.WriteXml(databaseFile)
        End Sub

        Private Shared Function ReadExport(databaseFile As String) As DataSet
            If String.IsNullOrEmpty(databaseFile) OrElse Not IO.File.Exists(databaseFile) Then Throw New ApplicationException("The database file does not exist.")
            Dim data As New DataSet()
            data.ReadXml(databaseFile)
            Return data
        End Function

        Private Shared Function GetMySqlTable(server As String, user As String, password As String, database As String, table As String) As DataTable
            Dim result As New DataTable(table)
            Try
                Using connection As MySqlConnection = TCAdmin.SDK.Database.MySqlDatabase.Open(server, user, password, database),
                      command As New MySqlCommand("SELECT * FROM " & table, connection),
                      reader As MySqlDataReader = command.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        result.Columns.Add(reader.GetName(i), GetType(String))
                    Next
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        For i As Integer = 0 To reader.FieldCount - 1
                            values(i) = If(reader.IsDBNull(i), CObj(DBNull.Value), Convert.ToString(reader.GetValue(i), Globalization.CultureInfo.InvariantCulture))
                        Next
                        result.Rows.Add(values)
                    End While
                End Using
            Catch ex As MySqlException
                Throw New ApplicationException(String.Format("Could not read the {0} table from the MySQL server {1}: {2}", table, server, ex.Message))
            End Try
            Return result
        End Function
    End Class
End Namespace
