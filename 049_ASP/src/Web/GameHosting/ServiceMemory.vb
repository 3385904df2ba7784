Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service grids' column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/ServiceMemory.ascx): the memory that the running service's process holds (from its server's monitor).
    ''' </summary>
    Public Class ServiceMemory
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelMemory As TCAdmin.SDK.Web.UI.Label

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim service As Service = RunningService(Me)
            Me.LabelMemory.Text = If(service Is Nothing, String.Empty, FormatSize(service.Server.GetMonitor().GetProcessMemory(service.ProcessId)))
        End Sub
    End Class
End Namespace
