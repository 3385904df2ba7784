Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' A MariaDB server of its own (Debian's mariadb-server stands in for MySQL): a fresh data folder in
''' a temp folder, listening on a free loopback port and a socket there, with a user that may do
''' anything; stopped and removed at the end. Sql runs statements as root through the socket.
''' </summary>
Public Class MariaDb
    Implements IDisposable

    Public ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "panel-mariadb-" & Guid.NewGuid().ToString("N"))).FullName
    Public ReadOnly User As String = "panel"
    Public ReadOnly Password As String = Guid.NewGuid().ToString("N")
    ''' <summary>The server as the panel's forms take it: "127.0.0.1:port".</summary>
    Public ReadOnly Server As String
    Private ReadOnly Socket As String = Path.Combine(Folder, "mariadb.sock")
    Private ReadOnly Daemon As Process

    Public Sub New()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Server = "127.0.0.1:" & port
        Dim data = Path.Combine(Folder, "data")
        Run("mariadb-install-db", $"--no-defaults --user=root --datadir={data} --tmpdir={Folder} --auth-root-authentication-method=normal --skip-test-db")
        Daemon = Process.Start(New ProcessStartInfo("mariadbd", $"--no-defaults --user=root --datadir={data} --tmpdir={Folder} --socket={Socket} --pid-file={Folder}/mariadb.pid " &
            $"--log-error={Folder}/error.log --skip-networking=0 --bind-address=127.0.0.1 --port={port} --skip-name-resolve") With {.UseShellExecute = False})
        Dim deadline = Date.Now.AddMinutes(1)
        Do Until File.Exists(Socket) AndAlso Answers()
            If Daemon.HasExited OrElse Date.Now > deadline Then Throw New InvalidOperationException("mariadbd did not start: " & File.ReadAllText(Path.Combine(Folder, "error.log")))
            Thread.Sleep(200)
        Loop
        Sql($"CREATE USER '{User}'@'127.0.0.1' IDENTIFIED BY '{Password}'; GRANT ALL ON *.* TO '{User}'@'127.0.0.1';")
    End Sub

    ''' <summary>Runs the statements as root (in the database given, if any) and returns what they print, tab-separated, one row a line.</summary>
    Public Function Sql(statements As String, Optional database As String = "") As String
        Return Run("mariadb", $"--no-defaults -uroot -S {Socket} -N -B {database}", statements)
    End Function

    Private Function Answers() As Boolean
        Try
            Sql("SELECT 1")
            Return True
        Catch ex As InvalidOperationException
            Return False
        End Try
    End Function

    Private Shared Function Run(program As String, arguments As String, Optional input As String = Nothing) As String
        Using process = Diagnostics.Process.Start(New ProcessStartInfo(program, arguments) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim errors = process.StandardError.ReadToEndAsync()
            process.StandardInput.Write(If(input, ""))
            process.StandardInput.Close()
            Dim output = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            If process.ExitCode <> 0 Then Throw New InvalidOperationException($"{program} {arguments}: {errors.Result}")
            Return output
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Daemon.HasExited Then
            Try
                Run("mariadb-admin", $"--no-defaults -uroot -S {Socket} shutdown")
            Catch ex As InvalidOperationException
            End Try
            If Not Daemon.WaitForExit(30000) Then Daemon.Kill()
        End If
        Directory.Delete(Folder, True)
    End Sub
End Class
