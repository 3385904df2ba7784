' Stand-in for the SDK's unhandled exception manager (TCAdmin.SDK.UnhandledExceptionManager): each
' exception no code caught is written to the error output and to Logs/unhandled.log in the data
' folder.
Namespace TCAdmin.SDK
    Public Class UnhandledExceptionManager
        Private Shared _registered As Boolean

        Public Shared Sub Register()
            SyncLock GetType(UnhandledExceptionManager)
                If _registered Then Return
                AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf OnUnhandledException
                _registered = True
            End SyncLock
        End Sub

        Private Shared Sub OnUnhandledException(sender As Object, e As UnhandledExceptionEventArgs)
            Dim text As String = String.Format("{0:u} {1}{2}", Date.UtcNow, e.ExceptionObject, Environment.NewLine)
            Console.Error.Write(text)
            Try
                Dim folder As String = IO.Path.Combine(Utility.GetDataFolder(), "Logs")
                IO.Directory.CreateDirectory(folder)
                IO.File.AppendAllText(IO.Path.Combine(folder, "unhandled.log"), text)
            Catch ex As Exception
            End Try
        End Sub
    End Class
End Namespace
