Imports System.Data
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Public/GameHosting/ImportV1TeamSpeakServices.aspx: imports the version-1 voice
    ''' services that the import control handed over (?job=; a table of version-1 voice services, with
    ''' their owner's USER_NAME, and in its extended properties the voice server record to put them on,
    ''' the version-1 database and whether to delete them there): each becomes a voice service of the
    ''' user of that name (imported before by the users import) on the record, at its port, made in the
    ''' voice server program; one whose port is taken on the record, or whose user is missing, is
    ''' skipped. Answers with a line a service.
    ''' </summary>
    Public Class ImportV1TeamSpeakServices
        Inherits Global.Monitor.Web.Base.MonitorPage

        ''' <summary>Why a version-1 voice service can't be imported on the voice server record, or empty.</summary>
        Public Shared Function GetWarning(row As DataRow, teamSpeakId As Integer) As String
            Dim userName As String = ImportV1Services.Value(row, "USER_NAME")
            If userName.Length = 0 Then Return "The service's user is not in the v1 database."
            If TCAdmin.SDK.Objects.User.GetUserByUserName(userName) Is Nothing Then Return String.Format("Import the user {0} first.", userName)
            If TeamSpeakService.Find(teamSpeakId, CInt(Val(ImportV1Services.Value(row, "SERVER_PORT")))) IsNot Nothing Then Return "A voice service already uses this port."
            Return String.Empty
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim services As DataTable = CType(TakeJob("GameHosting/ImportV1TeamSpeakServices"), DataTable)
            Dim teamSpeakId As Integer = CInt(services.ExtendedProperties("ServerId"))
            Dim imported As New List(Of Dictionary(Of String, String))()
            ' A version-1 voice service is known by its voice server and port.
            Dim v1ServerId As String = CStr(services.ExtendedProperties("V1ServerId"))
            For Each row As DataRow In services.Rows
                Dim port As String = ImportV1Services.Value(row, "SERVER_PORT")
                Dim warning As String = GetWarning(row, teamSpeakId)
                If warning.Length > 0 Then
                    Me.Response.Write(String.Format("Skipped {0}: {1}" & vbLf, port, warning))
                    Continue For
                End If
                Dim service As New TeamSpeakService With {.TeamSpeakId = teamSpeakId, .Port = CInt(Val(port)), .Name = "Voice server " & port,
                    .UserId = TCAdmin.SDK.Objects.User.GetUserByUserName(ImportV1Services.Value(row, "USER_NAME")).Id,
                    .Slots = CInt(Val(ImportV1Services.Value(row, "SLOTS"))), .BillingId = ImportV1Services.Value(row, "BILLING_ID")}
                service.Create()
                imported.Add(New Dictionary(Of String, String) From {{"VOICE_SERVER_ID", v1ServerId}, {"SERVER_PORT", port}})
                Me.Response.Write(String.Format("Imported {0} as voice service {1}." & vbLf, port, service.Id))
            Next
            ImportV1Services.DeleteImported(services, "VOICE_SERVICES", imported)
        End Sub
    End Class
End Namespace
