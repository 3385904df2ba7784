Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of ~/Interface/TaskScheduler/RecurringTasks.aspx: the list of recurring tasks (RecurringTasks1).
    ''' </summary>
    Public Class RecurringTasks
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents RecurringTasks1 As Global.Web.TaskScheduler.RecurringTasks1
    End Class
End Namespace
