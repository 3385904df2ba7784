Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of ~/Interface/TaskScheduler/CreateRecurringTask.aspx: the RecurringTasksDetails1 form makes a new recurring task.
    ''' </summary>
    Public Class CreateRecurringTask
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents RecurringTasksDetails1 As Global.Web.TaskScheduler.RecurringTaskDetails

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.RecurringTasksDetails1.NewMode = True
        End Sub
    End Class
End Namespace
