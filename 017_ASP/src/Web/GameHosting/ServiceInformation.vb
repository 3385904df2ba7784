Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's home (~/Interface/GameHosting/UserControls/ServiceInformation.ascx):
    ''' the name (which can be changed), owner, slots, addresses, server and notes of the service of
    ''' ?serviceid=, its scheduled tasks and its actions.
    ''' </summary>
    Public Class ServiceInformation
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabServiceInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabServiceScheduledTasks As Telerik.Web.UI.RadTab
        Protected WithEvents TabServiceActions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripServiceHome As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelDisplayName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLabelDisplayName As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents LinkButtonChangeDisplayName As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LinkButtonApplyDisplayName As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents LinkButtonCancelDisplayName As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents RequiredFieldValidatorDisplayName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents PanelDisplayName As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelOwnerId As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOwnerIdDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkOwnerIdDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PlaceHolderOwnerInfo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelPlayers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelMaxPlayers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPlayersDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelPublicPrivate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRPlayers As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelConnectionInfo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelConnectionInfoDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelQueryInfo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelQueryInfoDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRQueryInfo As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFtp As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkFtpDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PlaceHolderFtpAccess As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkServer As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PlaceHolderServer As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelFastDownload As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkFastDownloadDisplay As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PlaceHolderFastDownloadAccess As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelServiceStatus As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServiceStatusDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelServicePid As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStartedOn As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelStartedOnDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRStartedOn As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents ImageStart As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image1 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelRestart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonRestart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image2 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStop As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStop As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents TRServiceCommands As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelNotes As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxLabelNotes As TCAdmin.SDK.Web.UI.TextBoxLabel
        Protected WithEvents PlaceHolderRecordInformation As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents LabelCurrentPlayers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents MeterPlayersBar As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents MeterPlayersText As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents TRCurrentPlayers As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCurrentCpu As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents MeterCpuBar As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents MeterCpuText As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents TRCurrentCpu As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCurrentMemory As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents MeterMemoryBar As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents MeterMemoryText As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents TRCurrentMemory As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCurrentBandwidth As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents MeterBandwidthBar As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents MeterBandwidthText As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents TRCurrentBandwidth As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCurrentDiskSpace As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRCurrentDiskSpace As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxAutoRefresh As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents DivCurrentStats As System.Web.UI.HtmlControls.HtmlGenericControl
        Protected WithEvents PanelServiceInfo As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewServiceInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents GridServiceScheduledTasks As Web.Base.Grid
        Protected WithEvents LabelTaskType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTaskType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LinkButtonNewTask As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PanelNewTask As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PanelScheduledTasks As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewScheduledTasks As Telerik.Web.UI.RadPageView
        Protected WithEvents PlaceHolderActions As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelActions As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewServiceActions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageServiceHome As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _service As Service

        ''' <summary>The texts the page's script shows.</summary>
        Protected ReadOnly Property Message_SteamUpdateAvailable As String = "A game update is available."
        Protected ReadOnly Property Message_BandwidthPerSecond As String = "{0}/s"

        ''' <summary>The tool tip manager that the Steam update notice shows its tool tip with, and the service's actions on the Actions tab.</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Me.Controls.Add(New Telerik.Web.UI.RadToolTipManager With {.ID = "ToolTipManager"})
            Me.PlaceHolderActions.Controls.Add(Me.LoadControl("~/Interface/GameHosting/UserControls/ServiceActions.ascx"))
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = Service.GetSelectedService()
            ' Without a service the control is not shown at all: its render method reads the service's game.
            Me.Visible = _service IsNot Nothing
            If _service Is Nothing Then Return
            ShowScheduledTasks()
            If Not Me.IsPostBack Then ShowService()
        End Sub

        ''' <summary>
        ''' The service's recurring tasks (a row opens its form through the task redirect, with the
        ''' service's id), and the kinds of task New makes: a restart task, or a task that runs one of
        ''' the game's scripts that may be scheduled.
        ''' </summary>
        Private Sub ShowScheduledTasks()
            Dim id As Integer = _service.Id
            Me.GridServiceScheduledTasks.DataKeyNames = {"Id", "ServiceId"}
            Me.GridServiceScheduledTasks.Filter = Function(t) CType(t, TCAdmin.TaskScheduler.SDK.Objects.RecurringTask).ServiceId = id
            If Me.IsPostBack Then Return
            Me.DropDownListTaskType.Items.Add(New System.Web.UI.WebControls.ListItem("Restart Service", "~/Interface/GameHosting/CreateRestartServiceTask.aspx?serviceid=" & id))
            Dim gameId As Integer = _service.GameId
            For Each script As GameScript In ObjectBase.GetList(Of GameScript)().FindAll(Function(s) s.GameId = gameId AndAlso s.AllowScheduling)
                Me.DropDownListTaskType.Items.Add(New System.Web.UI.WebControls.ListItem(If(String.IsNullOrEmpty(script.Name), script.Description, script.Name), "~/Interface/GameHosting/CreateServiceScriptTask.aspx?serviceid=" & id & "&scriptid=" & script.Id))
            Next
        End Sub

        Private Sub LinkButtonNewTask_Click(sender As Object, e As EventArgs) Handles LinkButtonNewTask.Click
            Me.Response.Redirect(Me.DropDownListTaskType.SelectedValue, True)
        End Sub

        ''' <summary>The service's name, owner, slots, addresses, server and notes.</summary>
        Private Sub ShowService()
            Me.TextBoxLabelDisplayName.Text = _service.Name
            EditDisplayName(False)
            Dim owner As User = ObjectBase.GetById(Of User)(_service.UserId)
            Me.HyperLinkOwnerIdDisplay.Text = If(owner Is Nothing, "#" & _service.UserId, owner.UserName)
            Me.HyperLinkOwnerIdDisplay.NavigateUrl = "~/Interface/Base/UserHome.aspx?userid=" & _service.UserId
            Me.LabelOwnerIdDisplay.Visible = False
            Me.LabelPlayers.Visible = False
            Me.LabelMaxPlayers.Visible = True
            Me.LabelPlayersDisplay.Text = _service.Slots.ToString()
            Me.LabelPublicPrivate.Text = If(_service.Private, " (Private)", " (Public)")
            Me.LabelConnectionInfoDisplay.Text = String.Format("{0}:{1}", _service.IpAddress, _service.GamePort)
            Me.LabelQueryInfoDisplay.Text = String.Format("{0}:{1}", _service.IpAddress, _service.QueryPort)
            Me.TRQueryInfo.Visible = _service.QueryPort <> 0
            Dim server As Server = ObjectBase.GetById(Of Server)(_service.ServerId)
            Me.PlaceHolderServer.Visible = server IsNot Nothing
            If server IsNot Nothing Then Me.HyperLinkServer.Text = server.Name
            ' FTP and fast download access and the service's current use are the monitor's (not here yet).
            Me.PlaceHolderFtpAccess.Visible = False
            Me.PlaceHolderFastDownloadAccess.Visible = False
            Dim running As Boolean = server IsNot Nothing AndAlso _service.Status = TCAdmin.SDK.Resources.Objects.ServiceStatus.Running
            Me.LabelServiceStatusDisplay.Text = CInt(If(running, TCAdmin.SDK.Resources.Objects.ServiceStatus.Running, TCAdmin.SDK.Resources.Objects.ServiceStatus.Stopped)).ToString()
            Me.LabelServicePid.Text = If(running AndAlso _service.ProcessId <> 0, String.Format(" (PID {0})", _service.ProcessId), String.Empty)
            Me.TRStartedOn.Visible = running
            Me.LabelStartedOnDisplay.Text = _service.StartedOn.ToLocalTime().ToString()
            Me.TRServiceCommands.Visible = server IsNot Nothing
            Me.DivCurrentStats.Visible = False
            Me.TextBoxLabelNotes.Text = System.Web.HttpUtility.HtmlEncode(_service.Notes)
        End Sub

        ''' <summary>The name as a text box with Apply and Cancel, or as a label with Change.</summary>
        Private Sub EditDisplayName(editing As Boolean)
            Me.TextBoxLabelDisplayName.ReadOnly = Not editing
            Me.LinkButtonChangeDisplayName.Visible = Not editing
            Me.LinkButtonApplyDisplayName.Visible = editing
            Me.LinkButtonCancelDisplayName.Visible = editing
        End Sub

        Private Sub LinkButtonChangeDisplayName_Click(sender As Object, e As EventArgs) Handles LinkButtonChangeDisplayName.Click
            EditDisplayName(True)
        End Sub

        Private Sub LinkButtonApplyDisplayName_Click(sender As Object, e As EventArgs) Handles LinkButtonApplyDisplayName.Click
            Me.Page.Validate(Me.RequiredFieldValidatorDisplayName.ValidationGroup)
            If Not Me.Page.IsValid Then Return
            _service.Name = Me.TextBoxLabelDisplayName.Text.Trim()
            _service.Save()
            ShowService()
        End Sub

        Private Sub LinkButtonCancelDisplayName_Click(sender As Object, e As EventArgs) Handles LinkButtonCancelDisplayName.Click
            ShowService()
        End Sub

        ''' <summary>
        ''' Start, restart and stop (told apart by CommandName): a task of the service with one step, of
        ''' the restart task's kind, that the monitor of the service's server carries out; the task
        ''' manager lists it. A step that fails shows its error.
        ''' </summary>
        Protected Sub LinkButtonClick(sender As Object, e As EventArgs)
            Dim command As String = DirectCast(sender, System.Web.UI.WebControls.LinkButton).CommandName
            Dim task As New TCAdmin.TaskScheduler.SDK.Objects.Task With {.Name = command & " " & _service.Name, .ServerId = _service.ServerId, .ServiceId = _service.Id}
            Dim taskStep As TCAdmin.TaskScheduler.SDK.Objects.TaskStep = task.AddStep(command & " Service", "~/Interface/GameHosting/UserControls/RestartServiceTaskDetails.ascx", _service.ServerId, "serviceid=" & _service.Id & "&action=" & command.ToLowerInvariant())
            task.Execute()
            _service = Service.GetSelectedService()
            If task.Status = TCAdmin.TaskScheduler.SDK.Resources.Objects.TaskStatus.Error Then Me.Message1.ShowError(ObjectBase.GetById(Of TCAdmin.TaskScheduler.SDK.Objects.TaskStep)(taskStep.Id).CurrentAction)
            ShowService()
        End Sub
    End Class
End Namespace
