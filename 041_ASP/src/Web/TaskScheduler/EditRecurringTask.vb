Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of ~/Interface/TaskScheduler/EditRecurringTask.aspx: the RecurringTasksDetails1 form edits the recurring task of ?rtaskid=.
    ''' </summary>
    Public Class EditRecurringTask
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents RecurringTasksDetails1 As Global.Web.TaskScheduler.RecurringTaskDetails
    End Class
End Namespace
