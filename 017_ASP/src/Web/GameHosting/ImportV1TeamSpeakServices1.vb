Imports System.Data

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the import of version-1 voice services (~/Interface/GameHosting/UserControls/ImportV1TeamSpeakServices.ascx):
    ''' the voice services of a version-1 voice server (VOICE_SERVERS, VOICE_SERVICES) go on a voice
    ''' server record of this version (see V1ServicesImport).
    ''' </summary>
    Public Class ImportV1TeamSpeakServices1
        Inherits V1ServicesImport

        Protected Overrides ReadOnly Property ServersTable As String = "VOICE_SERVERS"
        Protected Overrides ReadOnly Property ServicesTable As String = "VOICE_SERVICES"
        Protected Overrides ReadOnly Property ServerColumn As String = "VOICE_SERVER_ID"
        Protected Overrides ReadOnly Property ImportKind As String = "GameHosting/ImportV1TeamSpeakServices"

        Protected Overrides Function GetV2Servers() As IEnumerable
            Return TCAdmin.SDK.Objects.ObjectBase.GetList(Of TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer)()
        End Function

        Protected Overrides Function GetWarning(row As DataRow, serverId As Integer) As String
            Return Global.Monitor.Web.GameHosting.ImportV1TeamSpeakServices.GetWarning(row, serverId)
        End Function
    End Class
End Namespace
