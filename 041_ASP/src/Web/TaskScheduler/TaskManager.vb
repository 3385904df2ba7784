Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of ~/Interface/TaskScheduler/TaskManager.aspx: the task manager (TaskManager1).
    ''' </summary>
    Public Class TaskManager
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TaskManager1 As Global.Web.TaskScheduler.TaskManager1
    End Class
End Namespace
