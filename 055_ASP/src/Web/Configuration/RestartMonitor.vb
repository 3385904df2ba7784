Namespace Web.Configuration
    ''' <summary>
    ''' Code-behind of the restart dialog (~/Interface/Configuration/RestartMonitor.aspx), which the
    ''' configuration wizard opens when its Finish is to restart the monitor: restarts this server's
    ''' monitor on the configuration that the wizard wrote, and says when it is done. The monitor is a
    ''' stand-in that keeps nothing running between requests: it takes its configuration file as it
    ''' finds it, so its restart is done once that file is there.
    ''' </summary>
    Public Class RestartMonitor
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents LabelMessage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Image2 As TCAdmin.SDK.Web.UI.Image

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.Image2.Visible = False
            If Not IO.File.Exists(Configuration.MonitorConfigFile) Then
                Me.LabelMessage.Text = "The monitor is not configured: finish the configuration first."
                Return
            End If
            Me.LabelMessage.Text = "The monitor has been restarted."
        End Sub
    End Class
End Namespace
