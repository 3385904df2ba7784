' Stand-in for the SDK's service startup enum (TCAdmin.SDK.Resources.Objects.ServiceStartup): how a
' service is started when its server starts; the service actions' advanced settings list its members.
Namespace TCAdmin.SDK.Resources.Objects
    Public Enum ServiceStartup
        Automatic = 0
        Manual = 1
        Disabled = 2
    End Enum
End Namespace
