Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Resources.Objects

Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of the task manager (~/Interface/TaskScheduler/UserControls/TaskManager.ascx): the
    ''' stored tasks on the scheduler's calendar at their time, those of the statuses ticked, of the
    ''' server chosen where there are several (tasks of no server always) and of the service chosen;
    ''' Apply applies the filter.
    ''' A task clicked opens its status pop-up (~/Interface/TaskScheduler/TaskStatusPopup.aspx).
    ''' </summary>
    Public Class TaskManager1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents LabelTaskFilter As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxNotExecuted As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxExecuting As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCompleted As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxCanceled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxError As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRServerLabel As System.Web.UI.HtmlControls.HtmlTableCell
        Protected WithEvents Servers1 As Global.Web.Base.ServerSelection
        Protected WithEvents TRServers As System.Web.UI.HtmlControls.HtmlTableCell
        Protected WithEvents LabelService As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListServices As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LinkButtonApply As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents RadPane1 As Telerik.Web.UI.RadPane
        Protected WithEvents RadSchedulerTasks As Telerik.Web.UI.RadScheduler
        Protected WithEvents RadPane2 As Telerik.Web.UI.RadPane
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>The browser-side task manager that the calendar's click calls: here it opens the status pop-up in a window.</summary>
        Private Const ClientScript As String = "window.TCAdmin=window.TCAdmin||{};TCAdmin.TaskManager=TCAdmin.TaskManager||{showTaskDialog:function(id){window.open('{0}?taskid='+encodeURIComponent(id),'TaskStatus','width=520,height=320');}};"

        Private ReadOnly Property ServerId As Integer
            Get
                Dim id As Integer
                Integer.TryParse(Me.Servers1.SelectedValue, id)
                Return id
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim serviceId As String = Me.DropDownListServices.SelectedValue
            ' The server filter shows only where there is a server to choose among.
            Me.TRServerLabel.Visible = ObjectBase.GetList(Of Server)().Count > 1
            Me.TRServers.Visible = Me.TRServerLabel.Visible
            Dim serverId As Integer = If(Me.TRServers.Visible, Me.ServerId, 0)
            Me.DropDownListServices.Items.Clear()
            Me.DropDownListServices.Items.Add(New System.Web.UI.WebControls.ListItem("All", String.Empty))
            For Each service As TCAdmin.GameHosting.SDK.Objects.Service In ObjectBase.GetList(Of TCAdmin.GameHosting.SDK.Objects.Service)()
                Me.DropDownListServices.Items.Add(New System.Web.UI.WebControls.ListItem(service.GameShortNameAndConnectionInfo, service.Id.ToString()))
            Next
            If Me.DropDownListServices.Items.FindByValue(If(serviceId, String.Empty)) IsNot Nothing Then Me.DropDownListServices.SelectedValue = serviceId
            serviceId = Me.DropDownListServices.SelectedValue

            Dim statuses As New List(Of TaskStatus)()
            If Me.CheckBoxNotExecuted.Checked Then statuses.Add(TaskStatus.NotExecuted)
            If Me.CheckBoxExecuting.Checked Then statuses.Add(TaskStatus.Executing)
            If Me.CheckBoxCompleted.Checked Then statuses.Add(TaskStatus.Completed)
            If Me.CheckBoxCanceled.Checked Then statuses.Add(TaskStatus.Canceled)
            If Me.CheckBoxError.Checked Then statuses.Add(TaskStatus.Error)
            Me.RadSchedulerTasks.DataSource = ObjectBase.GetList(Of Task)().FindAll(Function(t) statuses.Contains(t.Status) AndAlso
                (t.ServerId = 0 OrElse serverId = 0 OrElse t.ServerId = serverId) AndAlso
                (serviceId = String.Empty OrElse t.ServiceId.ToString() = serviceId))
            Me.Page.ClientScript.RegisterClientScriptBlock(GetType(TaskManager1), "TaskManager", ClientScript.Replace("{0}", Me.ResolveUrl("~/Interface/TaskScheduler/TaskStatusPopup.aspx")), True)
        End Sub
    End Class
End Namespace
