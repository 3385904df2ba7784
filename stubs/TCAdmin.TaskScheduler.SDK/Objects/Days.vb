' Stand-in for the task scheduler SDK's week days (TCAdmin.TaskScheduler.SDK.Objects.Days): the days a
' weekly trigger runs on, as flags.
Namespace TCAdmin.TaskScheduler.SDK.Objects
    <Flags>
    Public Enum Days
        None = 0
        Sunday = 1
        Monday = 2
        Tuesday = 4
        Wednesday = 8
        Thursday = 16
        Friday = 32
        Saturday = 64
    End Enum
End Namespace
