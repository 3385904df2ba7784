' Stand-in for the game-hosting SDK's server selection methods (TCAdmin.GameHosting.SDK.Resources.Objects.ServerSelectionMethod):
' how the server of a new game or voice server is picked among those allowed (the API settings'
' lists name it by EnumType).
Namespace TCAdmin.GameHosting.SDK.Resources.Objects
    Public Enum ServerSelectionMethod
        ''' <summary>The server whose services have the fewest slots.</summary>
        LessSlots
        ''' <summary>The server with the longest time since its last game or voice server was created.</summary>
        RoundRobin
        ''' <summary>The server with the lowest average CPU usage.</summary>
        CpuLoadBalancing
    End Enum
End Namespace
