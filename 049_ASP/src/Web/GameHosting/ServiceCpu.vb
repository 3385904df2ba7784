Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service grids' column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/ServiceCpu.ascx): the share of a processor that the running service's process has used since it started (from its server's monitor).
    ''' </summary>
    Public Class ServiceCpu
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelCpu As TCAdmin.SDK.Web.UI.Label

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim service As Service = RunningService(Me)
            Me.LabelCpu.Text = If(service Is Nothing, String.Empty, String.Format("{0:0.0}%", service.Server.GetMonitor().GetProcessCpu(service.ProcessId)))
        End Sub
    End Class
End Namespace
