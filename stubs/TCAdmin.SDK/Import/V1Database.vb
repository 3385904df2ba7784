' Stand-in for the database of the panel's version 1 (a Microsoft Access file or a MySQL server),
' which the import of version-1 users reads. Its USERS table has the columns USER_ID, USER_NAME,
' PASSWORD, FIRST_NAME, LAST_NAME, EMAIL1, BILLING_ID and PARENT_ID (the USER_ID of a sub user's
' main user; empty for a main user). A MySQL server is read through the MySqlConnector package. No
' Access driver runs here: an Access database is read from an XML export of it at the path the form
' names.
Imports System.Data
Imports MySqlConnector

Namespace TCAdmin.SDK.Import
    Public NotInheritable Class V1Database
        Private Sub New()
        End Sub

        Public Shared Function GetUsers(dbms As String, databaseFile As String, server As String, user As String, password As String, database As String) As DataTable
            If dbms = "MYSQL" Then Return GetMySqlUsers(server, user, password, database)
            If String.IsNullOrEmpty(databaseFile) OrElse Not IO.File.Exists(databaseFile) Then Throw New ApplicationException("The database file does not exist.")
            Dim data As New DataSet()
            data.ReadXml(databaseFile)
            If Not data.Tables.Contains("USERS") Then Throw New ApplicationException("The database has no users table.")
            Return data.Tables("USERS")
        End Function

        ''' <summary>The USERS table of the MySQL database, every value as text (as the export gives it).</summary>
        Private Shared Function GetMySqlUsers(server As String, user As String, password As String, database As String) As DataTable
            Dim users As New DataTable("USERS")
            Try
                Using connection As MySqlConnection = TCAdmin.SDK.Database.MySqlDatabase.Open(server, user, password, database),
                      command As New MySqlCommand("SELECT * FROM USERS", connection),
                      reader As MySqlDataReader = command.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        users.Columns.Add(reader.GetName(i), GetType(String))
                    Next
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        For i As Integer = 0 To reader.FieldCount - 1
                            values(i) = If(reader.IsDBNull(i), CObj(DBNull.Value), Convert.ToString(reader.GetValue(i), Globalization.CultureInfo.InvariantCulture))
                        Next
                        users.Rows.Add(values)
                    End While
                End Using
            Catch ex As MySqlException
                Throw New ApplicationException(String.Format("Could not read the users from the MySQL server {0}: {1}", server, ex.Message))
            End Try
            Return users
        End Function
    End Class
End Namespace
