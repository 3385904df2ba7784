' Stand-in for a server's monitor, the agent on each server that carries out what the panel asks of
' that machine. The monitors are servers of their own that command their machines and can't be had:
' this one carries out the requests on this machine, each server's disk being the folder named by
' its id under the servers folder (Utility.GetServersFolder). A path is written as the server's
' operating system writes it ("/games/x" or "C:\games\x"; the drive letter names the one disk);
' nothing outside the disk is reached. The monitor's own files (its version, its installed
' components) are in the disk's Monitor folder. A process the monitor starts (a game service's
' executable) runs on this machine in its folder, its output appended to a log file of the disk; the
' monitor holds its input while the program that hosts the monitor runs.
Imports System.IO

Namespace TCAdmin.SDK
    Partial Public Class ServerMonitor
        Private ReadOnly _server As Objects.Server

        Public Sub New(server As Objects.Server)
            _server = server
        End Sub

        ''' <summary>The folder that stands for the server's disk.</summary>
        Private ReadOnly Property DiskFolder As String
            Get
                Return Directory.CreateDirectory(Path.Combine(Utility.GetServersFolder(), _server.Id.ToString(Globalization.CultureInfo.InvariantCulture))).FullName
            End Get
        End Property

        Private ReadOnly Property IsWindows As Boolean
            Get
                Return _server.OperatingSystem = Resources.Objects.OperatingSystem.Windows
            End Get
        End Property

        ''' <summary>The root of the server's disk, as its operating system writes it.</summary>
        Public Function GetRoot() As String
            Return If(Me.IsWindows, "C:\", "/")
        End Function

        ''' <summary>The path of an entry in a folder of the server.</summary>
        Public Function Combine(folder As String, name As String) As String
            Dim separator As String = If(Me.IsWindows, "\", "/")
            Return folder.TrimEnd("\"c, "/"c) & separator & name
        End Function

        ''' <summary>The names of the folders in a folder of the server, by name; hidden ones only when asked.</summary>
        Public Function GetDirectories(folder As String, includeHidden As Boolean) As String()
            Return Names(New DirectoryInfo(MapPath(folder)).GetDirectories(), includeHidden)
        End Function

        ''' <summary>The names of the files in a folder of the server, by name; hidden ones only when asked.</summary>
        Public Function GetFiles(folder As String, includeHidden As Boolean) As String()
            Return Names(New DirectoryInfo(MapPath(folder)).GetFiles(), includeHidden)
        End Function

        ''' <summary>Whether the component (a module, by name) is installed on the server.</summary>
        Public Function IsComponentInstalled(name As String) As Boolean
            Return Directory.Exists(ComponentFolder(name))
        End Function

        Public Sub InstallComponent(name As String)
            Directory.CreateDirectory(ComponentFolder(name))
        End Sub

        Public Sub UninstallComponent(name As String)
            If IsComponentInstalled(name) Then Directory.Delete(ComponentFolder(name), True)
        End Sub

        ''' <summary>Brings the monitor on the server to the version given (kept in its Version file).</summary>
        Public Sub Update(version As Version)
            IO.File.WriteAllText(Path.Combine(Directory.CreateDirectory(MapPath("/Monitor")).FullName, "Version"), version.ToString())
        End Sub

        ''' <summary>Makes a folder of the server, with its parents.</summary>
        Public Sub CreateDirectory(folder As String)
            Directory.CreateDirectory(MapPath(folder))
        End Sub

        ''' <summary>Deletes a folder of the server with what it holds.</summary>
        Public Sub DeleteDirectory(folder As String)
            If Directory.Exists(MapPath(folder)) Then Directory.Delete(MapPath(folder), True)
        End Sub

        Public Function FileExists(file As String) As Boolean
            Return IO.File.Exists(MapPath(file))
        End Function

        ''' <summary>The size and times of a file of the server.</summary>
        Public Function GetFileInfo(file As String) As FileInfo
            Return New FileInfo(MapPath(file))
        End Function

        ''' <summary>The text of a file of the server; empty when there is no such file.</summary>
        Public Function ReadFile(file As String) As String
            Return If(FileExists(file), IO.File.ReadAllText(MapPath(file)), String.Empty)
        End Function

        ''' <summary>Writes a file of the server, making its folder.</summary>
        Public Sub WriteFile(file As String, text As String)
            Dim local As String = MapPath(file)
            Directory.CreateDirectory(Path.GetDirectoryName(local))
            IO.File.WriteAllText(local, text)
        End Sub

        ''' <summary>The processes started here, by id, whose input the monitor holds.</summary>
        Private Shared ReadOnly Processes As New Dictionary(Of Integer, Process)()

        ''' <summary>
        ''' Starts a program of the server with its arguments in a folder of the server, its output and
        ''' errors appended to a log file of the server; returns its process id.
        ''' </summary>
        Public Function StartProcess(executable As String, arguments As String, workingDirectory As String, logFile As String) As Integer
            Dim log As String = MapPath(logFile)
            Directory.CreateDirectory(Path.GetDirectoryName(log))
            ' The shell replaces itself with the program: the id is the program's, and its output goes straight to the log.
            Dim info As New ProcessStartInfo("/bin/sh", "-c " & Quote("exec ""$0"" $1 >>""$MONITOR_LOG"" 2>&1") & " " & Quote(MapPath(executable)) & " " & Quote(If(arguments, String.Empty))) With {
                .UseShellExecute = False, .RedirectStandardInput = True, .WorkingDirectory = Directory.CreateDirectory(MapPath(workingDirectory)).FullName}
            info.EnvironmentVariables("MONITOR_LOG") = log
            Dim started As Process = Process.Start(info)
            SyncLock Processes
                Processes(started.Id) = started
            End SyncLock
            Return started.Id
        End Function

        Public Function IsProcessRunning(processId As Integer) As Boolean
            If processId <= 0 Then Return False
            Dim started As Process = Nothing
            SyncLock Processes
                If Processes.TryGetValue(processId, started) Then Return Not started.HasExited
            End SyncLock
            Try
                Return Not Process.GetProcessById(processId).HasExited
            Catch ex As ArgumentException
                Return False
            End Try
        End Function

        Public Sub StopProcess(processId As Integer)
            If IsProcessRunning(processId) Then
                Dim running As Process = Process.GetProcessById(processId)
                running.Kill()
                running.WaitForExit(10000)
            End If
            SyncLock Processes
                Processes.Remove(processId)
            End SyncLock
        End Sub

        ''' <summary>Writes a line to the input of a process the monitor started; False when it holds no input of that process.</summary>
        Public Function WriteProcessInput(processId As Integer, line As String) As Boolean
            Dim started As Process = Nothing
            SyncLock Processes
                If Not Processes.TryGetValue(processId, started) OrElse started.HasExited Then Return False
            End SyncLock
            started.StandardInput.WriteLine(line)
            started.StandardInput.Flush()
            Return True
        End Function

        ''' <summary>An argument as the process start splits them: in double quotes, its quotes and the backslashes before them escaped.</summary>
        Private Shared Function Quote(argument As String) As String
            Return """" & Text.RegularExpressions.Regex.Replace(argument, "(\\*)(""|$)", Function(m) m.Groups(1).Value & m.Groups(1).Value & If(m.Groups(2).Value.Length > 0, "\""", "")) & """"
        End Function

        Private Function ComponentFolder(name As String) As String
            Return MapPath("/Monitor/Components/" & name)
        End Function

        ''' <summary>The folder of this machine that stands for a path of the server.</summary>
        Private Function MapPath(serverPath As String) As String
            Dim local As String = DiskFolder
            Dim rest As String = Text.RegularExpressions.Regex.Replace(If(serverPath, String.Empty), "^[A-Za-z]:", String.Empty)
            For Each part As String In rest.Split(New Char() {"/"c, "\"c}, StringSplitOptions.RemoveEmptyEntries)
                If part = "." OrElse part = ".." Then Throw New ArgumentException("The path " & serverPath & " is not valid.")
                local = Path.Combine(local, part)
            Next
            Return local
        End Function

        Private Shared Function Names(entries As FileSystemInfo(), includeHidden As Boolean) As String()
            Return entries.Where(Function(f) includeHidden OrElse Not (f.Name.StartsWith(".") OrElse (f.Attributes And FileAttributes.Hidden) = FileAttributes.Hidden)).
                Select(Function(f) f.Name).OrderBy(Function(n) n, StringComparer.OrdinalIgnoreCase).ToArray()
        End Function
    End Class
End Namespace
