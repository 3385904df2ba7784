Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game service grids' column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/ServicePid.ascx): the process id of the row's service while it runs (from its server's monitor).
    ''' </summary>
    Public Class ServicePid
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelPid As TCAdmin.SDK.Web.UI.Label

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Dim service As Service = RunningService(Me)
            Me.LabelPid.Text = If(service Is Nothing OrElse service.ProcessId = 0, String.Empty, service.ProcessId.ToString())
        End Sub
    End Class
End Namespace
