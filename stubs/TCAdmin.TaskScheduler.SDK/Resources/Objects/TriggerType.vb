' Stand-in for the task scheduler SDK's trigger types (TCAdmin.TaskScheduler.SDK.Resources.Objects.TriggerType):
' when a recurring task runs (the trigger form shows the fields of each).
Namespace TCAdmin.TaskScheduler.SDK.Resources.Objects
    Public Enum TriggerType
        OneTime = 0
        Daily = 1
        Weekly = 2
        Monthly = 3
    End Enum
End Namespace
