Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service grids' column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/ServiceMemoryPercent.ascx): the share of its server's memory that the running service's process holds (from its server's monitor).
    ''' </summary>
    Public Class ServiceMemoryPercent
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelMemoryPercent As TCAdmin.SDK.Web.UI.Label

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim service As Service = RunningService(Me)
            If service Is Nothing Then Return
            Dim monitor As TCAdmin.SDK.ServerMonitor = service.Server.GetMonitor()
            Me.LabelMemoryPercent.Text = String.Format("{0:0.0}%", 100 * monitor.GetProcessMemory(service.ProcessId) / monitor.GetTotalMemory())
        End Sub
    End Class
End Namespace
