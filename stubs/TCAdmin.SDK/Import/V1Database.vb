' Stand-in for the database of the panel's version 1 (a Microsoft Access file or a MySQL server),
' which the import of version-1 users reads and which can't be had here. An Access database is
' read from an XML export of it at the path the form names: a USERS table with the columns
' USER_ID, USER_NAME, PASSWORD, FIRST_NAME, LAST_NAME, EMAIL1, BILLING_ID and PARENT_ID (the
' USER_ID of a sub user's main user; empty for a main user). A MySQL server can't be reached.
Imports System.Data

Namespace TCAdmin.SDK.Import
    Public NotInheritable Class V1Database
        Private Sub New()
        End Sub

        Public Shared Function GetUsers(dbms As String, databaseFile As String, server As String, user As String, password As String, database As String) As DataTable
            If dbms = "MYSQL" Then Throw New ApplicationException(String.Format("Could not connect to the MySQL server {0}.", server))
            If String.IsNullOrEmpty(databaseFile) OrElse Not IO.File.Exists(databaseFile) Then Throw New ApplicationException("The database file does not exist.")
            Dim data As New DataSet()
            data.ReadXml(databaseFile)
            If Not data.Tables.Contains("USERS") Then Throw New ApplicationException("The database has no users table.")
            Return data.Tables("USERS")
        End Function
    End Class
End Namespace
