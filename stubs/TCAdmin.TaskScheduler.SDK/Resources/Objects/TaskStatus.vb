' Stand-in for the task scheduler SDK's task status (TCAdmin.TaskScheduler.SDK.Resources.Objects.TaskStatus):
' the states of a task and of each of its steps.
Namespace TCAdmin.TaskScheduler.SDK.Resources.Objects
    Public Enum TaskStatus
        NotExecuted = 0
        Executing = 1
        Completed = 2
        Canceled = 3
        [Error] = 4
    End Enum
End Namespace
