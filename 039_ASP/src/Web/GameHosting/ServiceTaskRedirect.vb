Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceTaskRedirect.aspx (a row of the service's
    ''' scheduled tasks): opens the edit page of the task of ?rtaskid= by the kind of its action, a
    ''' restart task's or a script task's, with ?serviceid= passed on; another task opens in the task
    ''' scheduler's form.
    ''' </summary>
    Public Class ServiceTaskRedirect
        Inherits TCAdmin.SDK.Web.UI.Page

        ''' <summary>The page draws nothing: no theme (it has no header for the theme's stylesheets).</summary>
        Protected Overrides Sub OnPreInit(e As EventArgs)
            MyBase.OnPreInit(e)
            Me.Theme = Nothing
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim id As Integer
            Integer.TryParse(Me.Request.QueryString("rtaskid"), id)
            Dim task As RecurringTask = TCAdmin.SDK.Objects.ObjectBase.GetById(Of RecurringTask)(id)
            If task Is Nothing Then Throw New System.Web.HttpException(404, "No such task.")
            Dim kinds As List(Of String) = task.GetActions().Select(Function(a) a.ActionType).ToList()
            Dim page As String = If(kinds.Contains(RestartServiceTaskDetails.Kind), "EditRestartServiceTask", If(kinds.Contains(ServiceScriptTaskDetails.Kind), "EditServiceScriptTask", Nothing))
            Dim query As String = "?rtaskid=" & task.Id & "&serviceid=" & System.Web.HttpUtility.UrlEncode(Me.Request.QueryString("serviceid"))
            Me.Response.Redirect(If(page Is Nothing, "~/Interface/TaskScheduler/EditRecurringTask.aspx" & query, "~/Interface/GameHosting/" & page & ".aspx" & query), True)
        End Sub
    End Class
End Namespace
