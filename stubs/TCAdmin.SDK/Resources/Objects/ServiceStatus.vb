' Stand-in for the SDK's service status enum (TCAdmin.SDK.Resources.Objects.ServiceStatus): whether a
' service's program runs; a service's home shows the member's name.
Namespace TCAdmin.SDK.Resources.Objects
    Public Enum ServiceStatus
        Stopped = 1
        Running = 4
    End Enum
End Namespace
