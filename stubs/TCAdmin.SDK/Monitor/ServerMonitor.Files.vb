' Stand-in for the server monitor's file and script work (the rest of TCAdmin.SDK.ServerMonitor): the
' entries of a folder of the server with their sizes and times, a file's bytes read and written, a
' file or folder renamed, copied or deleted, an archive extracted, and a script run in a folder of the server (by the shell of this
' machine), its output appended to a log file of the server.
Imports System.IO

Namespace TCAdmin.SDK
    Partial Public Class ServerMonitor
        ''' <summary>The folders, then the files, of a folder of the server, each by name.</summary>
        Public Function GetEntries(folder As String) As FileSystemInfo()
            Dim info As New DirectoryInfo(MapPath(folder))
            Return info.GetDirectories().OrderBy(Function(d) d.Name, StringComparer.OrdinalIgnoreCase).Cast(Of FileSystemInfo)().
                Concat(info.GetFiles().OrderBy(Function(f) f.Name, StringComparer.OrdinalIgnoreCase)).ToArray()
        End Function

        Public Function DirectoryExists(folder As String) As Boolean
            Return Directory.Exists(MapPath(folder))
        End Function

        Public Function ReadFileBytes(file As String) As Byte()
            Return IO.File.ReadAllBytes(MapPath(file))
        End Function

        ''' <summary>Writes a file of the server from a stream, making its folder.</summary>
        Public Sub WriteFile(file As String, content As Stream)
            Dim local As String = MapPath(file)
            Directory.CreateDirectory(Path.GetDirectoryName(local))
            Using target As FileStream = IO.File.Create(local)
                content.CopyTo(target)
            End Using
        End Sub

        Public Sub DeleteFile(file As String)
            If IO.File.Exists(MapPath(file)) Then IO.File.Delete(MapPath(file))
        End Sub

        ''' <summary>Renames a file or folder of the server within its folder.</summary>
        Public Sub Rename(entry As String, newName As String)
            Dim local As String = MapPath(entry)
            Dim target As String = MapPath(Combine(Path.GetDirectoryName(entry.Replace("\"c, "/"c)), newName))
            If Directory.Exists(local) Then Directory.Move(local, target) Else IO.File.Move(local, target)
        End Sub

        ''' <summary>Runs a script in a folder of the server with the shell, its output appended to a log file of the server; returns its exit code.</summary>
        Public Function RunScript(script As String, workingDirectory As String, logFile As String) As Integer
            Dim log As String = MapPath(logFile)
            Directory.CreateDirectory(Path.GetDirectoryName(log))
            Dim info As New ProcessStartInfo("/bin/sh", "-c ""exec /bin/sh >>\""$MONITOR_LOG\"" 2>&1""") With {
                .UseShellExecute = False, .RedirectStandardInput = True, .WorkingDirectory = Directory.CreateDirectory(MapPath(workingDirectory)).FullName}
            info.EnvironmentVariables("MONITOR_LOG") = log
            Using running As Process = Process.Start(info)
                running.StandardInput.Write(script.Replace(vbCr, String.Empty) & vbLf)
                running.StandardInput.Close()
                running.WaitForExit()
                Return running.ExitCode
            End Using
        End Function

        ''' <summary>Copies a file of the server to another path of the server, making its folder.</summary>
        Public Sub CopyFile(source As String, destination As String)
            Dim local As String = MapPath(destination)
            Directory.CreateDirectory(Path.GetDirectoryName(local))
            File.Copy(MapPath(source), local, True)
        End Sub

        ''' <summary>Extracts a zip archive of the server into a folder of the server, replacing the files it holds.</summary>
        Public Sub ExtractArchive(archive As String, folder As String)
            Dim target As String = Directory.CreateDirectory(MapPath(folder)).FullName
            Using zip As Compression.ZipArchive = Compression.ZipFile.OpenRead(MapPath(archive))
                For Each entry As Compression.ZipArchiveEntry In zip.Entries
                    Dim local As String = Path.GetFullPath(Path.Combine(target, entry.FullName))
                    If Not local.StartsWith(target & Path.DirectorySeparatorChar) Then Throw New ArgumentException("The archive " & archive & " names a file outside its folder.")
                    If entry.Name.Length = 0 Then
                        Directory.CreateDirectory(local)
                    Else
                        Directory.CreateDirectory(Path.GetDirectoryName(local))
                        Compression.ZipFileExtensions.ExtractToFile(entry, local, True)
                    End If
                Next
            End Using
        End Sub
    End Class
End Namespace
