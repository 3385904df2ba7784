' Stand-in for the servers' agent's work on the recurring actions that run on a server: registered
' with the tasks (Task.RegisterAction) when the scheduler starts, each carried out by the server's
' monitor stand-in (TCAdmin.SDK.ServerMonitor) on the folder that stands for its disk, with the
' settings of the action's settings control (the step's Arguments, name=value pairs). A step whose
' source is "files created by previous actions" takes the files the task's step before it made. The
' FTP upload and the billing sync need servers that can't be had: no handler is registered for them,
' so their steps are recorded only (Task).
Imports System.Collections.Specialized
Imports System.Globalization
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace TCAdmin.TaskScheduler.SDK
    Public NotInheritable Class AgentActions
        ''' <summary>The files the last step of each task (by id) made.</summary>
        Private Shared ReadOnly Made As New Dictionary(Of Integer, String())()

        Private Sub New()
        End Sub

        Public Shared Sub Register()
            Task.RegisterAction("~/Interface/Base/UserControls/ProcessBackupConfig.ascx", AddressOf BackupConfiguration)
            Task.RegisterAction("~/Interface/Base/UserControls/ProcessCompressConfig.ascx", AddressOf CompressFiles)
            Task.RegisterAction("~/Interface/Base/UserControls/ProcessDeleteLogs.ascx", AddressOf DeleteLogs)
        End Sub

        Private Shared Function Monitor(taskStep As TaskStep) As Global.TCAdmin.SDK.ServerMonitor
            Dim server As Server = ObjectBase.GetById(Of Server)(taskStep.ServerId)
            If server Is Nothing Then Throw New InvalidOperationException("The server of the action is not there.")
            Return server.GetMonitor()
        End Function

        Private Shared Function Settings(taskStep As TaskStep) As NameValueCollection
            Return System.Web.HttpUtility.ParseQueryString(If(taskStep.Arguments, String.Empty))
        End Function

        ''' <summary>The panel's configuration (the object store's files) saved as a zip file on the server.</summary>
        Private Shared Sub BackupConfiguration(taskStep As TaskStep)
            Dim values As NameValueCollection = Settings(taskStep)
            Dim monitor As Global.TCAdmin.SDK.ServerMonitor = AgentActions.Monitor(taskStep)
            Dim name As String = If(String.IsNullOrEmpty(values("SaveFileName")), "Backup-" & Date.Now.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture), values("SaveFileName"))
            If Not name.EndsWith(".zip", StringComparison.OrdinalIgnoreCase) Then name &= ".zip"
            Dim target As String = monitor.Combine(If(String.IsNullOrEmpty(values("SavePath")), monitor.GetRoot(), values("SavePath")), name)
            monitor.SaveArchive(target, IO.Directory.GetFiles(TCAdmin.SDK.Utility.GetDataFolder()))
            Made(taskStep.TaskId) = {target}
            taskStep.AppendLog("The configuration has been saved to " & target & ".")
        End Sub

        ''' <summary>The files (those of the step before, or the custom ones) compressed into a zip file on the server, then deleted when asked.</summary>
        Private Shared Sub CompressFiles(taskStep As TaskStep)
            Dim values As NameValueCollection = Settings(taskStep)
            Dim monitor As Global.TCAdmin.SDK.ServerMonitor = AgentActions.Monitor(taskStep)
            Dim files As String() = Nothing
            If values("Source") = "1" Then
                files = monitor.FindFiles(values("CustomFiles"))
            ElseIf Not Made.TryGetValue(taskStep.TaskId, files) Then
                files = New String() {}
            End If
            If files.Length = 0 Then
                taskStep.AppendLog("There are no files to compress.")
                Return
            End If
            Dim folder As String = values("SavePath")
            If String.IsNullOrEmpty(folder) Then folder = files(0).Substring(0, files(0).LastIndexOfAny({"/"c, "\"c}) + 1)
            Dim name As String = If(String.IsNullOrEmpty(values("CompressedFileName")), "Files-" & Date.Now.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture), values("CompressedFileName"))
            Dim target As String = monitor.Combine(folder, name & "." & If(values("CompressionType"), "zip"))
            monitor.CompressFiles(files, target)
            If Not String.IsNullOrEmpty(values("Password")) Then taskStep.AppendLog("The zip file is not password protected: the monitor stand-in writes none.")
            If values("DeleteOriginalFiles") = Boolean.TrueString Then Array.ForEach(files, AddressOf monitor.DeleteFile)
            Made(taskStep.TaskId) = {target}
            taskStep.AppendLog(String.Format(CultureInfo.InvariantCulture, "{0} files have been compressed to {1}.", files.Length, target))
        End Sub

        ''' <summary>The monitor's log files older than the days set deleted.</summary>
        Private Shared Sub DeleteLogs(taskStep As TaskStep)
            Dim days As Integer
            Integer.TryParse(Settings(taskStep)("DeleteDays"), days)
            Dim deleted As Integer = Monitor(taskStep).DeleteFiles(Global.TCAdmin.SDK.ServerMonitor.LogsFolder, Date.UtcNow.AddDays(-days))
            taskStep.AppendLog(String.Format(CultureInfo.InvariantCulture, "{0} log files older than {1} days have been deleted.", deleted, days))
        End Sub
    End Class
End Namespace
