' Stand-in for the server monitor's package work (the rest of TCAdmin.SDK.ServerMonitor): a file of
' the server copied, or a zip archive of the server unpacked, into a folder of the server (what a
' game's mod, map pack or update installs), and a folder copied to another server's disk (a service
' moved). The files are the server disk's folder on this machine (see ServerMonitor.vb).
Imports System.IO
Imports System.IO.Compression

Namespace TCAdmin.SDK
    Partial Public Class ServerMonitor
        ''' <summary>
        ''' Puts a file of the server into a folder of the server: a .zip archive unpacked there, any
        ''' other file copied there by its name; a file already there is kept unless overwrite is set.
        ''' Returns the paths of the files written, relative to the folder.
        ''' </summary>
        Public Function InstallFile(file As String, folder As String, overwrite As Boolean) As List(Of String)
            Dim source As String = MapPath(file)
            If Not IO.File.Exists(source) Then Throw New FileNotFoundException("The file " & file & " is not on the server.")
            Dim target As String = Directory.CreateDirectory(MapPath(folder)).FullName
            Dim written As New List(Of String)()
            If source.EndsWith(".zip", StringComparison.OrdinalIgnoreCase) Then
                Using archive As ZipArchive = ZipFile.OpenRead(source)
                    For Each entry As ZipArchiveEntry In archive.Entries.Where(Function(x) x.Name.Length > 0)
                        Dim relative As String = entry.FullName.Replace("\"c, "/"c)
                        Dim local As String = MapPath(Combine(folder, relative))
                        If IO.File.Exists(local) AndAlso Not overwrite Then Continue For
                        Directory.CreateDirectory(Path.GetDirectoryName(local))
                        entry.ExtractToFile(local, True)
                        written.Add(relative)
                    Next
                End Using
            ElseIf overwrite OrElse Not IO.File.Exists(Path.Combine(target, Path.GetFileName(source))) Then
                IO.File.Copy(source, Path.Combine(target, Path.GetFileName(source)), True)
                written.Add(Path.GetFileName(source))
            End If
            Return written
        End Function

        ''' <summary>Copies a folder of the server, with what it holds, to a folder of another server.</summary>
        Public Sub CopyDirectory(folder As String, target As ServerMonitor, targetFolder As String)
            Dim source As New DirectoryInfo(MapPath(folder))
            Dim destination As String = Directory.CreateDirectory(target.MapPath(targetFolder)).FullName
            For Each file As FileInfo In source.GetFiles("*", SearchOption.AllDirectories)
                Dim local As String = Path.Combine(destination, file.FullName.Substring(source.FullName.Length).TrimStart(Path.DirectorySeparatorChar))
                Directory.CreateDirectory(Path.GetDirectoryName(local))
                file.CopyTo(local, True)
            Next
        End Sub
    End Class
End Namespace
