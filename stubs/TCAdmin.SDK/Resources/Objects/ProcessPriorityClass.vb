' Stand-in for the SDK's process priority enum (TCAdmin.SDK.Resources.Objects.ProcessPriorityClass):
' the server form's list of the monitor's priority shows its members.
Namespace TCAdmin.SDK.Resources.Objects
    Public Enum ProcessPriorityClass
        Normal = Diagnostics.ProcessPriorityClass.Normal
        Idle = Diagnostics.ProcessPriorityClass.Idle
        High = Diagnostics.ProcessPriorityClass.High
        RealTime = Diagnostics.ProcessPriorityClass.RealTime
        BelowNormal = Diagnostics.ProcessPriorityClass.BelowNormal
        AboveNormal = Diagnostics.ProcessPriorityClass.AboveNormal
    End Enum
End Namespace
