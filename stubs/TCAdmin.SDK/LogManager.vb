' Stand-in for the SDK's log (TCAdmin.SDK.LogManager): errors are written to the standard error
' stream, which the host keeps in its log (out/run/PORT/mono.log).
Namespace TCAdmin.SDK
    Public Class LogManager
        Public Shared Sub WriteError(ex As Exception)
            Console.Error.WriteLine("{0:u} {1}", Date.UtcNow, ex)
        End Sub
    End Class
End Namespace
