Imports System.Text.RegularExpressions
Imports TCAdmin.GameHosting.SDK.Objects

Namespace Monitor.Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Public/GameHosting/FastDownloadSync.aspx, which a server's monitor calls to
    ''' bring a service's fast-download files up to date (?serviceid=): the files of the service that
    ''' its game offers for fast download (the game's ';'-separated wildcards, relative to its fast
    ''' download root in the service's folder, '-r' also matching in subfolders, less the excluded file
    ''' names) are copied to the server's fast download save path (its setting FastDownloadSavePath,
    ''' else /FastDownload), in a folder of the service's id. Refused for a game without fast downloads.
    ''' </summary>
    Public Class FastDownloadSync
        Inherits ServiceMonitorPage

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = GetRequestedService()
            Dim game As Game = service.Game
            If Not game.EnableFastDownload Then Refuse("Fast downloads are not enabled for the service's game.")
            Dim monitor As TCAdmin.SDK.ServerMonitor = service.Server.GetMonitor()
            Dim root As String = service.GetPath(game.FastDownloadRoot)
            Dim target As String = monitor.Combine(If(service.Server.Setting("FastDownloadSavePath"), "/FastDownload"), service.Id.ToString())
            Dim excluded As New HashSet(Of String)(Split(game.FastDownloadExcludeFiles), StringComparer.OrdinalIgnoreCase)
            Dim copied As New HashSet(Of String)()
            For Each pattern As String In Split(game.FastDownloadFiles)
                Dim recursive As Boolean = pattern.EndsWith(" -r")
                If recursive Then pattern = pattern.Substring(0, pattern.Length - 3).Trim()
                Dim folder As String = String.Empty
                Dim slash As Integer = pattern.LastIndexOf("/"c)
                If slash >= 0 Then folder = pattern.Substring(0, slash)
                Dim match As New Regex("^" & Regex.Escape(pattern.Substring(slash + 1)).Replace("\*", ".*").Replace("\?", ".") & "$", RegexOptions.IgnoreCase)
                For Each file As String In FindFiles(monitor, root, folder, recursive)
                    Dim name As String = file.Substring(file.LastIndexOf("/"c) + 1)
                    If match.IsMatch(name) AndAlso Not excluded.Contains(name) AndAlso copied.Add(file) Then
                        monitor.CopyFile(monitor.Combine(root, file), monitor.Combine(target, file))
                        Me.Response.Write("Copied " & file & vbLf)
                    End If
                Next
            Next
            Me.Response.Write(String.Format("{0} files synchronized to {1}." & vbLf, copied.Count, target))
        End Sub

        Private Shared Function Split(list As String) As String()
            Return (From item In If(list, String.Empty).Split(";"c) Where item.Trim().Length > 0 Select item.Trim().Replace("\"c, "/"c)).ToArray()
        End Function

        ''' <summary>The files of a folder under the root (and of its subfolders when recursive), as paths relative to the root.</summary>
        Private Shared Function FindFiles(monitor As TCAdmin.SDK.ServerMonitor, root As String, folder As String, recursive As Boolean) As List(Of String)
            Dim path As String = If(folder.Length = 0, root, monitor.Combine(root, folder))
            Dim prefix As String = If(folder.Length = 0, String.Empty, folder & "/")
            Dim found As New List(Of String)()
            Try
                found.AddRange(From name In monitor.GetFiles(path, True) Select prefix & name)
            Catch ex As IO.DirectoryNotFoundException
                Return found
            End Try
            If recursive Then
                For Each subFolder As String In monitor.GetDirectories(path, True)
                    found.AddRange(FindFiles(monitor, root, prefix & subFolder, True))
                Next
            End If
            Return found
        End Function
    End Class
End Namespace
