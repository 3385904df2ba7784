' Stand-in for a server's monitor (see ServerMonitor.vb): the archive and log work of the recurring actions that
' run on a server (compressing files, deleting old logs, saving a backup), carried out on the folder
' that stands for the server's disk. Archives are zip files (System.IO.Compression); a password is not
' applied, as that library writes none.
Imports System.IO
Imports System.IO.Compression

Namespace TCAdmin.SDK
    Partial Public Class ServerMonitor
        ''' <summary>The monitor's own log files on the server.</summary>
        Public Const LogsFolder As String = "/Monitor/Logs"

        ''' <summary>
        ''' The files a path of the server names: a folder's files (and its folders'), a file, or the
        ''' files of a folder that match a name with wildcards (C:\Files\*.cfg); as the server writes them.
        ''' </summary>
        Public Function FindFiles(serverPath As String) As String()
            Dim local As String = MapPath(serverPath)
            If Directory.Exists(local) Then Return Directory.GetFiles(local, "*", SearchOption.AllDirectories).Select(Function(f) ToServerPath(f)).ToArray()
            If File.Exists(local) Then Return {serverPath}
            Dim folder As String = Path.GetDirectoryName(local)
            If Not Directory.Exists(folder) Then Return New String() {}
            Return Directory.GetFiles(folder, Path.GetFileName(local)).Select(Function(f) ToServerPath(f)).ToArray()
        End Function

        ''' <summary>Deletes the files in a folder of the server (and its folders) last written before the time given; returns how many.</summary>
        Public Function DeleteFiles(folder As String, olderThan As Date) As Integer
            Dim local As String = MapPath(folder)
            If Not Directory.Exists(local) Then Return 0
            Dim deleted As Integer = 0
            For Each found As FileInfo In New DirectoryInfo(local).GetFiles("*", SearchOption.AllDirectories)
                If found.LastWriteTimeUtc >= olderThan.ToUniversalTime() Then Continue For
                found.Delete()
                deleted += 1
            Next
            Return deleted
        End Function

        ''' <summary>Writes a zip file on the server holding the files of the server given, by name.</summary>
        Public Sub CompressFiles(files As IEnumerable(Of String), zipFile As String)
            SaveArchive(zipFile, files.Select(Function(f) MapPath(f)))
        End Sub

        ''' <summary>Writes a zip file on the server holding files of this machine (the panel's own, for a backup), by name.</summary>
        Public Sub SaveArchive(zipFile As String, localFiles As IEnumerable(Of String))
            Dim target As String = MapPath(zipFile)
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            Using archive As ZipArchive = New ZipArchive(New FileStream(target, FileMode.Create), ZipArchiveMode.Create)
                For Each local As String In localFiles
                    Using entry As Stream = archive.CreateEntry(Path.GetFileName(local)).Open(), source As FileStream = IO.File.OpenRead(local)
                        source.CopyTo(entry)
                    End Using
                Next
            End Using
        End Sub

        ''' <summary>A file of this machine's server folder, as the server writes its path.</summary>
        Private Function ToServerPath(local As String) As String
            Dim relative As String = local.Substring(DiskFolder.Length).TrimStart(Path.DirectorySeparatorChar)
            Return Combine(GetRoot(), relative.Replace(Path.DirectorySeparatorChar, If(Me.IsWindows, "\"c, "/"c)))
        End Function
    End Class
End Namespace
