Imports System.Collections.Specialized
Imports System.Web
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' What the forms of a game service's tasks share (RestartServiceTaskDetails,
    ''' ServiceScriptTaskDetails): a recurring task of the task scheduler (name, enabled, its trigger)
    ''' for the service of ?serviceid= (a new one) or the task of ?rtaskid= (to edit or delete), with one
    ''' action of the form's kind (the key: the form's own control) on the service's server whose
    ''' arguments keep the service and the form's choices. Saving or deleting goes back to the service's
    ''' home. When the task is due, the scheduler runs the action through the kind's shared Run(TaskStep).
    ''' </summary>
    Public MustInherit Class ServiceTaskDetails
        Inherits Global.Web.Base.ObjectDetails(Of RecurringTask)

        Protected WithEvents TabGeneralSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripTaskSettings As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents Trigger1 As Global.Web.TaskScheduler.Trigger
        Protected WithEvents PageViewTaskSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelPlayersConnected As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonWaitEmpty As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRPlayersConnected As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageTaskSettings As Telerik.Web.UI.RadMultiPage

        Private ReadOnly _kind As String
        Private _service As Service

        Protected Sub New(kind As String)
            MyBase.New("rtaskid", Nothing, "RecurringTask", "The recurring task has been saved.")
            _kind = kind
        End Sub

        ''' <summary>The service of the task.</summary>
        Protected ReadOnly Property TaskService As Service
            Get
                Return _service
            End Get
        End Property

        ''' <summary>The task's action of this form's kind, or Nothing.</summary>
        Private Function Action(item As RecurringTask) As RecurringTaskAction
            Return item.GetActions().Find(Function(a) a.ActionType = _kind)
        End Function

        ''' <summary>A new task needs the service of ?serviceid=; a task edited, its action of this kind and its service.</summary>
        Protected Overrides Function Find() As Boolean
            If Not MyBase.Find() Then Return False
            If Me.NewMode Then
                _service = TCAdmin.GameHosting.SDK.Objects.Service.GetSelectedService()
            ElseIf Action(Me.Item) IsNot Nothing Then
                _service = TCAdmin.SDK.Objects.ObjectBase.GetById(Of Service)(Me.Item.ServiceId)
                If _service IsNot Nothing Then TCAdmin.GameHosting.SDK.Objects.Service.CheckAccess(_service.UserId)
            End If
            Return _service IsNot Nothing AndAlso FindSettings()
        End Function

        ''' <summary>What else the form needs (False: it has nothing to work on).</summary>
        Protected Overridable Function FindSettings() As Boolean
            Return True
        End Function

        Protected Overrides ReadOnly Property ListUrl As String
            Get
                Return "~/Interface/GameHosting/ServiceHome.aspx?serviceid=" & _service.Id
            End Get
        End Property

        Protected Overrides Sub Show(item As RecurringTask)
            Me.TextBoxName.Text = item.Name
            Me.CheckBoxEnabled.Checked = item.Enabled
            Me.Trigger1.LoadTrigger(item)
            Dim stored As RecurringTaskAction = If(item.Id = 0, Nothing, Action(item))
            ShowSettings(HttpUtility.ParseQueryString(If(stored Is Nothing, String.Empty, If(stored.Arguments, String.Empty))))
        End Sub

        Protected Overrides Sub Fill(item As RecurringTask)
            item.Name = Me.TextBoxName.Text.Trim()
            item.Enabled = Me.CheckBoxEnabled.Checked
            item.ServiceId = _service.Id
            Me.Trigger1.SaveTrigger(item)
            item.Schedule()
        End Sub

        ''' <summary>The task's action is the form's: its kind on the service's server, with the service and the form's choices.</summary>
        Protected Overrides Sub Saved(item As RecurringTask)
            Deleting(item)
            Dim settings As NameValueCollection = HttpUtility.ParseQueryString(String.Empty)
            settings("serviceid") = _service.Id.ToString()
            SaveSettings(settings)
            Dim stored As New RecurringTaskAction With {.RecurringTaskId = item.Id, .ActionType = _kind, .ServerId = _service.ServerId, .Arguments = settings.ToString()}
            stored.Save()
        End Sub

        Protected Overrides Sub Deleting(item As RecurringTask)
            item.GetActions().ForEach(Sub(a) a.Delete())
        End Sub

        ''' <summary>Shows the choices the action keeps (none on a new task).</summary>
        Protected MustOverride Sub ShowSettings(settings As NameValueCollection)

        ''' <summary>Puts the form's choices into the action's settings.</summary>
        Protected MustOverride Sub SaveSettings(settings As NameValueCollection)

        ''' <summary>The settings of a step of a service task, and its service (an error when it is gone).</summary>
        Public Shared Function StepService(taskStep As TaskStep, ByRef settings As NameValueCollection) As Service
            settings = HttpUtility.ParseQueryString(If(taskStep.Arguments, String.Empty))
            Dim found As Service = TCAdmin.SDK.Objects.ObjectBase.GetById(Of Service)(CInt(If(settings("serviceid"), "0")))
            If found Is Nothing Then Throw New InvalidOperationException("The service of the task does not exist.")
            Return found
        End Function
    End Class
End Namespace
