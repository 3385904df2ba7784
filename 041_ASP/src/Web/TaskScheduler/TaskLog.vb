Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of ~/Interface/TaskScheduler/TaskLog.aspx: the log of a task (TaskLog1).
    ''' </summary>
    Public Class TaskLog
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TaskLog1 As Global.Web.TaskScheduler.TaskLog1
    End Class
End Namespace
