' Stand-in for a server's monitor, the agent on each server that carries out what the panel asks of
' that machine. The monitors are servers of their own that command their machines and can't be had:
' this one carries out the requests on this machine, each server's disk being the folder named by
' its id under the servers folder (Utility.GetServersFolder). A path is written as the server's
' operating system writes it ("/games/x" or "C:\games\x"; the drive letter names the one disk);
' nothing outside the disk is reached. The monitor's own files (its version, its installed
' components) are in the disk's Monitor folder.
Imports System.IO

Namespace TCAdmin.SDK
    Public Class ServerMonitor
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
