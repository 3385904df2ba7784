Imports System.Data

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the import of version-1 game services (~/Interface/GameHosting/UserControls/ImportV1Services.ascx):
    ''' the services of a version-1 server (SERVERS, SERVICES) go on a server of this version (see V1ServicesImport).
    ''' </summary>
    Public Class ImportV1Services1
        Inherits V1ServicesImport

        Protected Overrides ReadOnly Property ServersTable As String = "SERVERS"
        Protected Overrides ReadOnly Property ServicesTable As String = "SERVICES"
        Protected Overrides ReadOnly Property ServerColumn As String = "SERVER_ID"
        Protected Overrides ReadOnly Property ImportKind As String = "GameHosting/ImportV1Services"

        Protected Overrides Function GetV2Servers() As IEnumerable
            Return TCAdmin.SDK.Objects.ObjectBase.GetList(Of TCAdmin.SDK.Objects.Server)()
        End Function

        Protected Overrides Function GetWarning(row As DataRow, serverId As Integer) As String
            Return Global.Monitor.Web.GameHosting.ImportV1Services.GetWarning(row, serverId)
        End Function
    End Class
End Namespace
