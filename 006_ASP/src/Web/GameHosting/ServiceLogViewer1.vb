Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's log viewer (~/Interface/GameHosting/UserControls/ServiceLogViewer.ascx):
    ''' the log files (by the game's log extensions, else .log) in the folder of the service of
    ''' ?serviceid= and its subfolders, read through the monitor of the service's server; a row's
    ''' buttons download the file or show its text (in this window or a new one).
    ''' </summary>
    Public Class ServiceLogViewer1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LogFiles As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The texts of the rows' buttons.</summary>
        Protected ReadOnly Property Button_Download As String = "Download"
        Protected ReadOnly Property Button_StreamFile As String = "Stream"
        Protected ReadOnly Property Button_NewWindow As String = "New Window"

        Private _service As Service

        ''' <summary>Hides the control when ?serviceid= names no service of a game on a server.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            _service = Service.GetSelectedService()
            If _service IsNot Nothing AndAlso (_service.Game Is Nothing OrElse _service.Server Is Nothing) Then _service = Nothing
            Me.PanelContainer.Visible = _service IsNot Nothing
            MyBase.OnLoad(e)
        End Sub

        Private Sub LogFiles_NeedDataSource(sender As Object, e As EventArgs) Handles LogFiles.NeedDataSource
            If _service Is Nothing Then
                Me.LogFiles.DataSource = New List(Of Object)()
                Return
            End If
            Dim extensions As String() = If(_service.Game.LogExtensions, String.Empty).Split({","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(x) "." & x.TrimStart("*"c, "."c)).ToArray()
            If extensions.Length = 0 Then extensions = {".log"}
            Dim monitor As TCAdmin.SDK.ServerMonitor = _service.Server.GetMonitor()
            Me.LogFiles.DataSource = LogFilePaths(monitor, _service.RootDirectory, extensions).Select(Function(path)
                Dim info As IO.FileInfo = monitor.GetFileInfo(path)
                Return New With {.FullName = path, .IsDirectory = False, .IconImage = String.Empty, .Length = info.Length, .LengthBytes = info.Length,
                    .CreationTimeUtc = info.CreationTimeUtc, .LastWriteTimeUtc = info.LastWriteTimeUtc}
            End Function).ToList()
        End Sub

        ''' <summary>The files of the folder and its subfolders that have one of the extensions.</summary>
        Private Shared Function LogFilePaths(monitor As TCAdmin.SDK.ServerMonitor, folder As String, extensions As String()) As List(Of String)
            Dim paths As List(Of String) = monitor.GetFiles(folder, False).Where(Function(n) extensions.Any(Function(x) n.EndsWith(x, StringComparison.OrdinalIgnoreCase))).Select(Function(n) monitor.Combine(folder, n)).ToList()
            For Each child As String In monitor.GetDirectories(folder, False)
                paths.AddRange(LogFilePaths(monitor, monitor.Combine(folder, child), extensions))
            Next
            Return paths
        End Function

        ''' <summary>New Window posts the form back into a new window, where the answer opens the file.</summary>
        Protected Sub GridLinkButtonLoad(sender As Object, e As EventArgs)
            Dim button As TCAdmin.SDK.Web.UI.LinkButton = DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton)
            If button.CommandName = "StreamNewWindow" Then button.OnClientClick = "var f=document.forms[0];f.target='_blank';" & Me.Page.ClientScript.GetPostBackEventReference(button, String.Empty) & ";f.target='';return false;"
        End Sub

        ''' <summary>Download sends the log file as an attachment; Stream and New Window hand it over to ~/Public/FileSystem/StreamFile.aspx, which shows its text (in this window, or in the new one).</summary>
        Protected Sub GridLinkButtonClick(sender As Object, e As EventArgs)
            Dim button As TCAdmin.SDK.Web.UI.LinkButton = DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton)
            If _service Is Nothing OrElse Not button.CommandArgument.StartsWith(_service.RootDirectory) Then Return
            If button.CommandName <> "Download" Then Me.Response.Redirect(Global.Web.Base.MonitorJob.Hand(Me, "FileSystem/StreamFile", Tuple.Create(_service.ServerId, button.CommandArgument)).ToString(), True)
            Dim response As System.Web.HttpResponse = Me.Response
            response.Clear()
            response.ContentType = "text/plain"
            response.AddHeader("Content-Disposition", "attachment; filename=" & IO.Path.GetFileName(button.CommandArgument.Replace("\", "/")))
            response.Write(_service.Server.GetMonitor().ReadFile(button.CommandArgument))
            response.End()
        End Sub
    End Class
End Namespace
