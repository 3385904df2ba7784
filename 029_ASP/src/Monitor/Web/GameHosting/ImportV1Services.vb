Imports System.Data
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Public/GameHosting/ImportV1Services.aspx: imports the version-1 game services
    ''' that the import control handed over (?job=; a table of version-1 services, with their owner's
    ''' USER_NAME, and in its extended properties the server to put them on, the version-1 database and
    ''' whether to delete them there): each becomes a service of the game of its short name for the user
    ''' of that name (imported before by the users import), on the server, at its IP address and port,
    ''' with its billing id and its folder; one already there, or whose game or user is missing, is
    ''' skipped. Answers with a line a service.
    ''' </summary>
    Public Class ImportV1Services
        Inherits Global.Monitor.Web.Base.MonitorPage

        ''' <summary>Why a version-1 service can't be imported on the server, or empty.</summary>
        Public Shared Function GetWarning(row As DataRow, serverId As Integer) As String
            Dim userName As String = Value(row, "USER_NAME")
            Dim shortName As String = Value(row, "SHORTNAME")
            Dim ip As String = Value(row, "SERVER_IP")
            Dim port As Integer = CInt(Val(Value(row, "SERVER_PORT")))
            If userName.Length = 0 Then Return "The service's user is not in the v1 database."
            If TCAdmin.SDK.Objects.User.GetUserByUserName(userName) Is Nothing Then Return String.Format("Import the user {0} first.", userName)
            If Not ObjectBase.GetList(Of Game)().Exists(Function(g) String.Equals(g.ShortName, shortName, StringComparison.OrdinalIgnoreCase)) Then Return String.Format("No game has the short name {0}.", shortName)
            If ObjectBase.GetList(Of Service)().Exists(Function(s) s.ServerId = serverId AndAlso s.IpAddress = ip AndAlso s.GamePort = port) Then Return "A service already uses this IP address and port."
            Return String.Empty
        End Function

        Friend Shared Function Value(row As DataRow, column As String) As String
            If Not row.Table.Columns.Contains(column) OrElse row.IsNull(column) Then Return String.Empty
            Return CStr(row(column)).Trim()
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim services As DataTable = CType(TakeJob("GameHosting/ImportV1Services"), DataTable)
            Dim serverId As Integer = CInt(services.ExtendedProperties("ServerId"))
            Dim imported As New List(Of Dictionary(Of String, String))()
            For Each row As DataRow In services.Rows
                Dim id As String = Value(row, "SERVICE_ID")
                Dim warning As String = GetWarning(row, serverId)
                If warning.Length > 0 Then
                    Me.Response.Write(String.Format("Skipped {0}: {1}" & vbLf, id, warning))
                    Continue For
                End If
                Dim shortName As String = Value(row, "SHORTNAME")
                Dim game As Game = ObjectBase.GetList(Of Game)().Find(Function(g) String.Equals(g.ShortName, shortName, StringComparison.OrdinalIgnoreCase))
                Dim portOffset As Integer = CInt(Val(Value(row, "SERVER_PORT"))) - game.GamePort
                Dim service As New Service With {.UserId = TCAdmin.SDK.Objects.User.GetUserByUserName(Value(row, "USER_NAME")).Id, .ServerId = serverId, .GameId = game.Id,
                    .GameShortName = game.ShortName, .Name = game.Name, .IpAddress = Value(row, "SERVER_IP"), .GamePort = game.GamePort + portOffset,
                    .QueryPort = If(game.QueryPort = 0, 0, game.QueryPort + portOffset), .RConPort = If(game.RConPort = 0, 0, game.RConPort + portOffset),
                    .Slots = CInt(Val(Value(row, "SLOTS"))), .BillingId = Value(row, "BILLING_ID")}
                service.Save()
                service.CreateFiles(Nothing)
                imported.Add(New Dictionary(Of String, String) From {{"SERVICE_ID", id}})
                Me.Response.Write(String.Format("Imported {0} as service {1}." & vbLf, id, service.Id))
            Next
            DeleteImported(services, "SERVICES", imported)
        End Sub

        ''' <summary>Deletes the imported rows from the version-1 database when the job asks to.</summary>
        Friend Shared Sub DeleteImported(job As DataTable, table As String, rows As List(Of Dictionary(Of String, String)))
            If rows.Count = 0 OrElse Not CBool(job.ExtendedProperties("DeleteFromV1")) Then Return
            Dim source As String() = CType(job.ExtendedProperties("Source"), String())
            TCAdmin.SDK.Import.V1Database.DeleteRows(source(0), source(1), source(2), source(3), source(4), source(5), table, rows)
        End Sub
    End Class
End Namespace
