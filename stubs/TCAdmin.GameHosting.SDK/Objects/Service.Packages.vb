' Stand-in for the rest of the SDK's game service object (TCAdmin.GameHosting.SDK.Objects.Service):
' what the service pages' actions do in the service's folder through the monitor stand-in of its
' server: a game's mod installed and uninstalled, a map pack and an update installed, a game script
' run, the service moved to another server. A file is a path of the service's server (relative: in
' the service's folder); a download address (http://, ftp://...) names an outside service that is not
' had here, and is refused with a message saying so.
Namespace TCAdmin.GameHosting.SDK.Objects
    Partial Public Class Service
        ''' <summary>The ids of the mods installed on the service.</summary>
        Public ReadOnly Property InstalledMods As List(Of Integer)
            Get
                Return Ids("InstalledMods")
            End Get
        End Property

        ''' <summary>The ids of the updates installed on the service.</summary>
        Public ReadOnly Property InstalledUpdates As List(Of Integer)
            Get
                Return Ids("InstalledUpdates")
            End Get
        End Property

        ''' <summary>
        ''' Installs a mod of the game: its file for the server's operating system put into its extract
        ''' path in the service's folder, its command line added to the service's. Returns a message
        ''' when it can't be installed (a mod it needs is missing, one it can't go with is there), else Nothing.
        ''' </summary>
        Public Function InstallMod(item As GameMod) As String
            Dim installed As List(Of Integer) = Me.InstalledMods
            If Split(item.RequiredMods).Any(Function(id) Not installed.Contains(id)) Then Return "The mod needs mods that are not installed."
            If Split(item.IncompatibleMods).Any(Function(id) installed.Contains(id)) Then Return "The mod can't be installed with a mod that is installed."
            If Split(item.RequiredUpdates).Any(Function(id) Not Me.InstalledUpdates.Contains(id)) Then Return "The mod needs updates that are not installed."
            Dim files As List(Of String) = InstallPackage(If(Me.Server.OperatingSystem = TCAdmin.SDK.Resources.Objects.OperatingSystem.Windows, item.WindowsFile, item.LinuxFile), item.ExtractPath, True)
            SetValue("ModFiles" & item.Id, String.Join("|", files))
            If Not String.IsNullOrEmpty(item.CommandLine) Then Me.CustomCommandLine = (Me.CustomCommandLine & " " & item.CommandLine).Trim()
            installed.Add(item.Id)
            SetValue("InstalledMods", String.Join(",", installed.Distinct()))
            Save()
            Return Nothing
        End Function

        ''' <summary>Uninstalls a mod: the files its install wrote deleted from the service's folder, its command line taken out of the service's.</summary>
        Public Sub UninstallMod(item As GameMod)
            For Each file As String In If(GetValue("ModFiles" & item.Id), String.Empty).Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries)
                Me.Monitor.DeleteFile(Me.Monitor.Combine(GetPath(item.ExtractPath), file))
            Next
            If Not String.IsNullOrEmpty(item.CommandLine) AndAlso Me.CustomCommandLine IsNot Nothing Then Me.CustomCommandLine = Me.CustomCommandLine.Replace(item.CommandLine, String.Empty).Trim()
            SetValue("ModFiles" & item.Id, String.Empty)
            SetValue("InstalledMods", String.Join(",", Me.InstalledMods.Where(Function(id) id <> item.Id)))
            Save()
        End Sub

        ''' <summary>Installs a map pack: its compressed file unpacked into its extract path, or the files of its extensions in its extract path copied to its copy path; returns the maps (files) written.</summary>
        Public Function InstallMapPack(pack As GameMapPack, overwrite As Boolean) As List(Of String)
            If pack.MapPackType = Resources.Objects.MapPackType.CompressedFile Then Return InstallPackage(pack.CompressedFile, pack.ExtractPath, overwrite)
            Dim extensions As String() = If(pack.FileExtensions, String.Empty).Split(New Char() {","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(x) "." & x.Trim().TrimStart("*"c, "."c)).ToArray()
            Dim written As New List(Of String)()
            For Each name As String In Me.Monitor.GetFiles(GetPath(pack.ExtractPath), True).Where(Function(n) extensions.Any(Function(x) n.EndsWith(x, StringComparison.OrdinalIgnoreCase)))
                written.AddRange(Me.Monitor.InstallFile(Me.Monitor.Combine(GetPath(pack.ExtractPath), name), GetPath(pack.CopyPath), overwrite))
            Next
            Return written
        End Function

        ''' <summary>Applies an update of the game: its file for the server's operating system put into its extract path in the service's folder.</summary>
        Public Sub InstallUpdate(update As GameUpdate)
            InstallPackage(If(Me.Server.OperatingSystem = TCAdmin.SDK.Resources.Objects.OperatingSystem.Windows, update.WindowsFile, update.LinuxFile), update.ExtractPath, True)
            SetValue("InstalledUpdates", String.Join(",", Me.InstalledUpdates.Concat({update.Id}).Distinct()))
            Save()
        End Sub

        ''' <summary>Runs a script of the game in the service's folder with the service's variables put in (a running service stopped meanwhile where the script says), its output appended to the service's log; returns its exit code.</summary>
        Public Function ExecuteScript(script As GameScript, values As IDictionary(Of String, String)) As Integer
            Dim wasRunning As Boolean = Me.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
            If script.StopService AndAlso wasRunning Then [Stop]()
            Dim exitCode As Integer = Me.Monitor.RunScript(ReplaceVariables(script.ScriptContents, values), Me.RootDirectory, Me.ConsoleLogFile)
            If script.StopService AndAlso wasRunning Then Start()
            Return exitCode
        End Function

        ''' <summary>Moves the service to another server (at the IP given): its folder copied to that server's disk, the original deleted unless kept.</summary>
        Public Sub MoveTo(server As TCAdmin.SDK.Objects.Server, ipAddress As String, keepOriginal As Boolean)
            [Stop]()
            Dim source As TCAdmin.SDK.ServerMonitor = Me.Monitor
            Dim sourceFolder As String = Me.RootDirectory
            If source.DirectoryExists(sourceFolder) Then source.CopyDirectory(sourceFolder, server.GetMonitor(), server.GetMonitor().Combine(server.GetMonitor().Combine(server.GetMonitor().GetRoot(), "Services"), Me.Id.ToString(Globalization.CultureInfo.InvariantCulture)))
            Me.ServerId = server.Id
            If Not String.IsNullOrEmpty(ipAddress) Then Me.IpAddress = ipAddress
            Save()
            If Not keepOriginal Then source.DeleteDirectory(sourceFolder)
        End Sub

        ''' <summary>A file of the service's server put into a folder of the service (see ServerMonitor.InstallFile); a download address is an outside service, refused.</summary>
        Private Function InstallPackage(file As String, extractPath As String, overwrite As Boolean) As List(Of String)
            If String.IsNullOrEmpty(file) Then Return New List(Of String)()
            If file.Contains("://") Then Throw New NotSupportedException("Downloading " & file & " is an outside service that is not available here: put the file on the server and give its path.")
            Dim source As String = If(file.StartsWith("/") OrElse file.StartsWith("\") OrElse file.Contains(":"), file, GetPath(file))
            Return Me.Monitor.InstallFile(source, GetPath(extractPath), overwrite)
        End Function

        Private Function Ids(key As String) As List(Of Integer)
            Return Split(GetValue(key))
        End Function

        Private Shared Function Split(ids As String) As List(Of Integer)
            Return If(ids, String.Empty).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(x) CInt(x)).ToList()
        End Function
    End Class
End Namespace
