' Stand-in for the SDK's display enums of a server (TCAdmin.SDK.Resources.Objects.OperatingSystem,
' ProcessPriorityClass): the lists that name them by EnumType show their members.
Namespace TCAdmin.SDK.Resources.Objects
    Public Enum OperatingSystem
        Windows
        Linux
    End Enum

    Public Enum ProcessPriorityClass
        Normal = Diagnostics.ProcessPriorityClass.Normal
        Idle = Diagnostics.ProcessPriorityClass.Idle
        High = Diagnostics.ProcessPriorityClass.High
        RealTime = Diagnostics.ProcessPriorityClass.RealTime
        BelowNormal = Diagnostics.ProcessPriorityClass.BelowNormal
        AboveNormal = Diagnostics.ProcessPriorityClass.AboveNormal
    End Enum
End Namespace
