' Stand-in for the SDK's utility functions (TCAdmin.SDK.Utility).
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

Namespace TCAdmin.SDK
    Public Class Utility
        Private Shared ReadOnly Random As RandomNumberGenerator = RandomNumberGenerator.Create()

        Public Shared Function IsMonoEnvironment() As Boolean
            Return Type.GetType("Mono.Runtime") IsNot Nothing
        End Function

        ''' <summary>The version of the Mono runtime (0.0 when not under Mono), read from the start of Mono.Runtime.GetDisplayName().</summary>
        Public Shared Function GetMonoVersion() As Version
            Dim runtime As Type = Type.GetType("Mono.Runtime")
            Dim getDisplayName As MethodInfo = If(runtime Is Nothing, Nothing, runtime.GetMethod("GetDisplayName", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static))
            Dim name As String = If(getDisplayName Is Nothing, Nothing, TryCast(getDisplayName.Invoke(Nothing, Nothing), String))
            Dim match As Match = Regex.Match(If(name, String.Empty), "^\d+(\.\d+){1,3}")
            Return If(match.Success, New Version(match.Value), New Version(0, 0))
        End Function

        ''' <summary>False unless the system settings in the store turn debugging on; a store that can't be read
        ''' leaves it off, so the application still starts and its pages show ErrorHandlerNoDatabase.aspx.</summary>
        Public Shared Function IsDebugEnabled() As Boolean
            Try
                Return Objects.SystemSettings.GetSettings().DebugEnabled
            Catch unreadable As Objects.StoreException
                Return False
            End Try
        End Function

        ''' <summary>The folder of the object store: env PANEL_DATA, else the web root's App_Data.</summary>
        Public Shared Function GetDataFolder() As String
            Dim folder As String = Environment.GetEnvironmentVariable("PANEL_DATA")
            If String.IsNullOrEmpty(folder) Then
                folder = IO.Path.Combine(If(System.Web.HttpRuntime.AppDomainAppPath, AppDomain.CurrentDomain.BaseDirectory), "App_Data")
            End If
            folder = IO.Path.GetFullPath(folder)
            IO.Directory.CreateDirectory(folder)
            Return folder
        End Function

        ''' <summary>The folder of the servers' disks (ServerMonitor): env PANEL_SERVERS, else Servers in the data folder.</summary>
        Public Shared Function GetServersFolder() As String
            Dim folder As String = Environment.GetEnvironmentVariable("PANEL_SERVERS")
            If String.IsNullOrEmpty(folder) Then folder = IO.Path.Combine(GetDataFolder(), "Servers")
            Return IO.Directory.CreateDirectory(IO.Path.GetFullPath(folder)).FullName
        End Function

        Friend Shared Function RandomBytes(count As Integer) As Byte()
            Dim bytes(count - 1) As Byte
            Random.GetBytes(bytes)
            Return bytes
        End Function

        ''' <summary>A random code of the given length drawn from the given characters.</summary>
        Friend Shared Function RandomCode(length As Integer, characters As String) As String
            Dim code As New Text.StringBuilder(length)
            For Each b As Byte In RandomBytes(length)
                code.Append(characters(b Mod characters.Length))
            Next
            Return code.ToString()
        End Function
    End Class
End Namespace
