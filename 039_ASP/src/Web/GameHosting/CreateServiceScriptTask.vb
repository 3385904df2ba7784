Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/CreateServiceScriptTask.aspx: the ServiceScriptTaskDetails1 form makes a new task that runs the script of ?scriptid= on the service of ?serviceid=.
    ''' </summary>
    Public Class CreateServiceScriptTask
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceScriptTaskDetails1 As Global.Web.GameHosting.ServiceScriptTaskDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.ServiceScriptTaskDetails1.NewMode = True
        End Sub
    End Class
End Namespace
