Imports System.Collections.Specialized
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's reinstall (~/Interface/GameHosting/UserControls/ServiceReinstall.ascx):
    ''' whether the service of ?serviceid= is reinstalled with its default values or through the
    ''' configuration editor, now or at a time; reinstalling empties its folder on its server and writes its
    ''' config files again. The reinstall is a task of the service (CreateTask), run now or by the
    ''' scheduler at the time chosen.
    ''' </summary>
    Public Class ServiceReinstall1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabConfig As Telerik.Web.UI.RadTab
        Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripReinstall As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelReinstallUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRReinstallUsing As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PlaceHolderReinstallSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelScheduleReinstall As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonReinstallNow As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonReinstallTime As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents LabelCreateTime As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DateTimeReinstallTime As Web.Base.DateTimePicker
        Protected WithEvents PanelAdvanced As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageReinstall As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _service As Service

        ''' <summary>
        ''' Hides the control when ?serviceid= names no service of a game on a server; the configuration
        ''' editor (offered when the game's config files have forms) draws their forms.
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            _service = Service.GetSelectedService()
            If _service IsNot Nothing AndAlso (_service.Game Is Nothing OrElse _service.Server Is Nothing) Then _service = Nothing
            Me.PanelContainer.Visible = _service IsNot Nothing
            If _service Is Nothing Then Return
            Dim forms As List(Of KeyValuePair(Of Integer, String)) = Service.GetConfigEditorForms(_service.GameId)
            Me.RadioButtonDefaultValues.Enabled = forms.Count > 0
            Me.RadioButtonConfigEditor.Enabled = forms.Count > 0
            If Me.RadioButtonConfigEditor.Checked Then Web.Base.FormViewer.AddForms(Me.PlaceHolderReinstallSettings, forms)
        End Sub

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ServiceReinstall.ascx"

        ''' <summary>Save reinstalls the service, now or at the time chosen: its folder emptied and its config files written again (from their forms' values with the configuration editor).</summary>
        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _service Is Nothing Then Return
            Dim values As New Dictionary(Of Integer, Dictionary(Of String, String))()
            Dim message As String = Web.Base.FormViewer.GetFormsValues(Me.PlaceHolderReinstallSettings, values)
            If message IsNot Nothing Then
                Me.TabToolBar1.ShowError(message)
                Return
            End If
            Dim runAt As Date? = If(Me.RadioButtonReinstallTime.Checked, Me.DateTimeReinstallTime.SelectedDate, Nothing)
            message = CreateTask(_service, "Reinstall", Kind, New NameValueCollection(), values, runAt)
            If message IsNot Nothing Then
                Me.TabToolBar1.ShowError(message)
            Else
                Me.TabToolBar1.ShowInformation(If(runAt.HasValue, "The reinstall has been scheduled.", "The service has been reinstalled."))
            End If
        End Sub

        ''' <summary>
        ''' A task of the service with one step of the kind given (this control's, or the game switcher's),
        ''' whose arguments keep the service, the settings given and the config files' values (each as
        ''' "(config file id).(variable)"). Without a time, or at one that has passed, it runs now (runAt is
        ''' cleared), else the scheduler runs it then. Returns the error of a step that failed, else Nothing.
        ''' </summary>
        Public Shared Function CreateTask(service As Service, action As String, actionKind As String, settings As NameValueCollection, values As Dictionary(Of Integer, Dictionary(Of String, String)), ByRef runAt As Date?) As String
            Dim arguments As NameValueCollection = System.Web.HttpUtility.ParseQueryString(String.Empty)
            arguments.Add(settings)
            arguments("serviceid") = service.Id.ToString()
            For Each file As KeyValuePair(Of Integer, Dictionary(Of String, String)) In values
                For Each value As KeyValuePair(Of String, String) In file.Value
                    arguments(file.Key & "." & value.Key) = value.Value
                Next
            Next
            If runAt.HasValue AndAlso runAt.Value <= Date.Now Then runAt = Nothing
            Dim task As New Task With {.Name = action & " " & service.Name, .ServerId = service.ServerId, .ServiceId = service.Id}
            If runAt.HasValue Then task.ScheduledTime = runAt.Value.ToUniversalTime()
            Dim taskStep As TaskStep = task.AddStep(action & " Service", actionKind, service.ServerId, arguments.ToString())
            If runAt.HasValue Then Return Nothing
            task.Execute()
            Return If(task.Status = TCAdmin.TaskScheduler.SDK.Resources.Objects.TaskStatus.Error, TCAdmin.SDK.Objects.ObjectBase.GetById(Of TaskStep)(taskStep.Id).CurrentAction, Nothing)
        End Function

        ''' <summary>The config files' values that a step's settings keep (CreateTask), by config file id.</summary>
        Public Shared Function StepValues(settings As NameValueCollection) As Dictionary(Of Integer, Dictionary(Of String, String))
            Dim values As New Dictionary(Of Integer, Dictionary(Of String, String))()
            For Each key As String In settings.AllKeys
                Dim parts As String() = If(key, String.Empty).Split(New Char() {"."c}, 2)
                Dim fileId As Integer
                If parts.Length < 2 OrElse Not Integer.TryParse(parts(0), fileId) Then Continue For
                If Not values.ContainsKey(fileId) Then values(fileId) = New Dictionary(Of String, String)()
                values(fileId)(parts(1)) = settings(key)
            Next
            Return values
        End Function

        ''' <summary>A reinstall's step: the service reinstalled by its server's monitor with the values kept.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As NameValueCollection = Nothing
            Dim service As Service = ServiceTaskDetails.StepService(taskStep, settings)
            service.Reinstall(StepValues(settings))
            taskStep.AppendLog(service.Name & ": reinstalled.")
        End Sub
    End Class
End Namespace
