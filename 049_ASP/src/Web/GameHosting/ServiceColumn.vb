Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' What the game service grids' process columns (ServiceBandwidth, ServiceCpu, ServiceMemory,
    ''' ServiceMemoryLimit, ServiceMemoryPercent, ServicePid, ServicePlayers) share: the row's service
    ''' while it runs on its server, and a size in bytes as text.
    ''' </summary>
    Friend Module ServiceColumn
        ''' <summary>The service of the grid row the column is bound to, when it is running; else Nothing.</summary>
        Function RunningService(column As System.Web.UI.Control) As Service
            Dim service As Service = TCAdmin.SDK.Objects.ObjectBase.GetById(Of Service)(CInt(System.Web.UI.DataBinder.Eval(column.BindingContainer, "DataItem.Id")))
            If service Is Nothing OrElse service.Server Is Nothing OrElse service.Status <> TCAdmin.SDK.Resources.Objects.ServiceStatus.Running Then Return Nothing
            Return service
        End Function

        Function FormatSize(bytes As Long) As String
            Dim units As String() = {"B", "KB", "MB", "GB", "TB"}
            Dim size As Double = bytes
            Dim unit As Integer = 0
            While size >= 1024 AndAlso unit < units.Length - 1
                size /= 1024
                unit += 1
            End While
            Return String.Format("{0:0.#} {1}", size, units(unit))
        End Function
    End Module
End Namespace
