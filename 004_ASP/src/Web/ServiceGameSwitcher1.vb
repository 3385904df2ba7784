Imports TCAdmin.GameHosting.SDK.Objects

''' <summary>
''' Code-behind of a service's game switcher (~/Interface/GameHosting/UserControls/ServiceGameSwitcher.ascx):
''' the games the service of ?serviceid= can switch to, and whether with their default values or
''' through the configuration editor, now or at a time; switching empties its folder on its server
''' and writes the new game's config files. The switch is a task of the service, run now or by the
''' scheduler at the time chosen.
''' </summary>
Public Class ServiceGameSwitcher1
    Inherits TCAdmin.SDK.Web.UI.UserControl

    Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
    Protected WithEvents TabConfig As Telerik.Web.UI.RadTab
    Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
    Protected WithEvents RadTabStripSwitch As Telerik.Web.UI.RadTabStrip
    Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
    Protected WithEvents LabelSwitchTo As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DropDownListSwitchTo As TCAdmin.SDK.Web.UI.DropDownList
    Protected WithEvents LabelSwitchUsing As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents TRSwitchUsing As System.Web.UI.HtmlControls.HtmlTableRow
    Protected WithEvents PlaceHolderSwitchSettings As TCAdmin.SDK.Web.UI.PlaceHolder
    Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
    Protected WithEvents LabelScheduleSwitch As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents RadioButtonSwitchNow As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents RadioButtonSwitchTime As TCAdmin.SDK.Web.UI.RadioButton
    Protected WithEvents LabelCreateTime As TCAdmin.SDK.Web.UI.Label
    Protected WithEvents DateTimeSwitchTime As Web.Base.DateTimePicker
    Protected WithEvents PanelAdvanced As TCAdmin.SDK.Web.UI.Panel
    Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPageSwitch As Telerik.Web.UI.RadMultiPage
    Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

    ''' <summary>Fills the list of the games the service can switch to (on every request, before the posted values load).</summary>
    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Dim service As Service = Service.GetSelectedService()
        If service Is Nothing Then Return
        For Each game As Game In TCAdmin.SDK.Objects.ObjectBase.GetList(Of Game)().FindAll(Function(g) g.Id <> service.GameId AndAlso Not g.IsGameTemplate AndAlso Not g.IsVoiceServer)
            Me.DropDownListSwitchTo.Items.Add(New System.Web.UI.WebControls.ListItem(game.Name, game.Id.ToString()))
        Next
    End Sub

    Private _service As Service

    ''' <summary>The game chosen to switch to, or Nothing.</summary>
    Private ReadOnly Property SelectedGame As Game
        Get
            Dim id As Integer
            Integer.TryParse(Me.DropDownListSwitchTo.SelectedValue, id)
            Return TCAdmin.SDK.Objects.ObjectBase.GetById(Of Game)(id)
        End Get
    End Property

    ''' <summary>Hides the control when ?serviceid= names no service on a server; the configuration editor (offered when the chosen game's config files have forms) draws their forms.</summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        _service = Service.GetSelectedService()
        If _service IsNot Nothing AndAlso _service.Server Is Nothing Then _service = Nothing
        Me.PanelContainer.Visible = _service IsNot Nothing
        Dim game As Game = Me.SelectedGame
        If _service Is Nothing OrElse game Is Nothing Then Return
        Dim forms As List(Of KeyValuePair(Of Integer, String)) = Service.GetConfigEditorForms(game.Id)
        Me.RadioButtonDefaultValues.Enabled = forms.Count > 0
        Me.RadioButtonConfigEditor.Enabled = forms.Count > 0
        If Me.RadioButtonConfigEditor.Checked Then Web.Base.FormViewer.AddForms(Me.PlaceHolderSwitchSettings, forms)
    End Sub

    Public Const Kind As String = "~/Interface/GameHosting/UserControls/ServiceGameSwitcher.ascx"

    ''' <summary>Save switches the service to the game chosen, now (then back to its home) or at the time chosen: its folder emptied and the game's config files written (from their forms' values with the configuration editor).</summary>
    Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
        Dim game As Game = Me.SelectedGame
        If e.Item.Value <> "save" OrElse _service Is Nothing Then Return
        If game Is Nothing Then
            Me.TabToolBar1.ShowError("Select the game to switch to.")
            Return
        End If
        Dim values As New Dictionary(Of Integer, Dictionary(Of String, String))()
        Dim message As String = Web.Base.FormViewer.GetFormsValues(Me.PlaceHolderSwitchSettings, values)
        If message IsNot Nothing Then
            Me.TabToolBar1.ShowError(message)
            Return
        End If
        Dim runAt As Date? = If(Me.RadioButtonSwitchTime.Checked, Me.DateTimeSwitchTime.SelectedDate, Nothing)
        message = Web.GameHosting.ServiceReinstall1.CreateTask(_service, "Switch Game", Kind, New Specialized.NameValueCollection From {{"gameid", game.Id.ToString()}}, values, runAt)
        If message IsNot Nothing Then
            Me.TabToolBar1.ShowError(message)
        ElseIf runAt.HasValue Then
            Me.TabToolBar1.ShowInformation("The game switch has been scheduled.")
        Else
            Me.Response.Redirect("~/Interface/GameHosting/ServiceHome.aspx?serviceid=" & _service.Id)
        End If
    End Sub

    ''' <summary>A game switch's step: the service switched by its server's monitor to the game kept, with the values kept.</summary>
    Public Shared Sub Run(taskStep As TCAdmin.TaskScheduler.SDK.Objects.TaskStep)
        Dim settings As Specialized.NameValueCollection = Nothing
        Dim service As Service = Web.GameHosting.ServiceTaskDetails.StepService(taskStep, settings)
        Dim game As Game = TCAdmin.SDK.Objects.ObjectBase.GetById(Of Game)(CInt(If(settings("gameid"), "0")))
        If game Is Nothing Then Throw New InvalidOperationException("The game to switch to does not exist.")
        service.SwitchGame(game, Web.GameHosting.ServiceReinstall1.StepValues(settings))
        taskStep.AppendLog(service.Name & ": switched to " & game.Name & ".")
    End Sub
End Class
