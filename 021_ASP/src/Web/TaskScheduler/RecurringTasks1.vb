Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of the recurring tasks list (~/Interface/TaskScheduler/UserControls/RecurringTasks.ascx):
    ''' the grid of the stored recurring tasks, each leading to its edit page, with New.
    ''' </summary>
    Public Class RecurringTasks1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridRecurringTasks As Global.Web.Base.Grid
    End Class
End Namespace
