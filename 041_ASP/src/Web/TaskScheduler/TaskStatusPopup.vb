Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of ~/Interface/TaskScheduler/TaskStatusPopup.aspx: the status of a task (TaskStatusPopup1), in a dialog.
    ''' </summary>
    Public Class TaskStatusPopup
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TaskStatusPopup1 As Global.Web.TaskScheduler.TaskStatusPopup1
    End Class
End Namespace
