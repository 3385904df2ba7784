' Stand-in for a server's monitor (see ServerMonitor.vb): the copies, archive extraction and script
' runs that the public game-hosting pages ask of it, carried out on this machine in the server's
' folder.
Imports System.IO

Namespace TCAdmin.SDK
    Partial Public Class ServerMonitor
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

        ''' <summary>
        ''' Runs a shell script file of the server in a folder of the server and waits for it, its output
        ''' and errors appended to a log file of the server; returns its exit code.
        ''' </summary>
        Public Function RunScript(scriptFile As String, workingDirectory As String, logFile As String) As Integer
            Dim log As String = MapPath(logFile)
            Directory.CreateDirectory(Path.GetDirectoryName(log))
            Dim info As New ProcessStartInfo("/bin/sh", "-c " & Quote("exec /bin/sh ""$0"" >>""$MONITOR_LOG"" 2>&1") & " " & Quote(MapPath(scriptFile))) With {
                .UseShellExecute = False, .WorkingDirectory = Directory.CreateDirectory(MapPath(workingDirectory)).FullName}
            info.EnvironmentVariables("MONITOR_LOG") = log
            Using run As Process = Process.Start(info)
                run.WaitForExit()
                Return run.ExitCode
            End Using
        End Function
    End Class
End Namespace
