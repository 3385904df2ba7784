Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateRestartServiceTask.aspx: the RestartServiceTaskDetails1 form makes a new restart task for the service of ?serviceid=.
    ''' </summary>
    Public Class CreateRestartServiceTask
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents RestartServiceTaskDetails1 As Global.Web.GameHosting.RestartServiceTaskDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.RestartServiceTaskDetails1.NewMode = True
        End Sub
    End Class
End Namespace
