Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch update tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchUpdate.ascx): installs a game update on the
    ''' game's services of the servers chosen (those that have one of the current updates chosen, when
    ''' any is), a step each (Run), as a service's own update does.
    ''' </summary>
    Public Class ProcessBatchUpdate
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Label2Game As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Game As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Update As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Update As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Servers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox2Servers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents Label2Updates As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox2Updates As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents TRCurrentUpdate As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxTaskPerServer As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRTaskPerServer As System.Web.UI.HtmlControls.HtmlTableRow

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ProcessBatchUpdate.ascx"

        ''' <summary>The games and servers; the updates of the game chosen, listed again when it changes.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.DropDownList2Game.Items.Count = 0 Then
                Me.DropDownList2Game.DataSource = ObjectBase.GetList(Of Game)()
                Me.DropDownList2Game.DataBind()
                Me.ListBox2Servers.DataSource = ObjectBase.GetList(Of Server)()
                Me.ListBox2Servers.DataBind()
            End If
            If CStr(Me.ViewState("Game")) = Me.DropDownList2Game.SelectedValue Then Return
            Me.ViewState("Game") = Me.DropDownList2Game.SelectedValue
            Me.DropDownList2Update.Items.Clear()
            Me.ListBox2Updates.Items.Clear()
            For Each update As GameUpdate In ObjectBase.GetList(Of GameUpdate)().FindAll(Function(u) u.GameId.ToString() = Me.DropDownList2Game.SelectedValue).OrderBy(Function(u) u.ViewOrder)
                Me.DropDownList2Update.Items.Add(New System.Web.UI.WebControls.ListItem(update.Name, update.Id.ToString()))
                Me.ListBox2Updates.Items.Add(New System.Web.UI.WebControls.ListItem(update.Name, update.Id.ToString()))
            Next
        End Sub

        ''' <summary>A step a service of the game on the servers chosen that may take the update (one it has is applied again only when reinstallable); its task is one per server when ticked.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            Dim update As GameUpdate = ObjectBase.GetById(Of GameUpdate)(CInt(Val(Me.DropDownList2Update.SelectedValue)))
            Dim servers As List(Of String) = Me.ListBox2Servers.GetSelectedIndices().Select(Function(i) Me.ListBox2Servers.Items(i).Value).ToList()
            Dim current As List(Of Integer) = Me.ListBox2Updates.GetSelectedIndices().Select(Function(i) CInt(Me.ListBox2Updates.Items(i).Value)).ToList()
            If update Is Nothing Then Return "Select the update to install."
            If servers.Count = 0 Then Return "Select the servers."
            For Each service As Service In ObjectBase.GetList(Of Service)().FindAll(Function(s) s.GameId = update.GameId AndAlso servers.Contains(s.ServerId.ToString()) AndAlso
                    (current.Count = 0 OrElse s.InstalledUpdates.Any(Function(id) current.Contains(id))) AndAlso (update.Reinstallable OrElse Not s.InstalledUpdates.Contains(update.Id)))
                steps.Add(New TaskStep With {.Name = "Update " & service.GameShortNameAndConnectionInfo, .ActionType = Kind, .ServerId = service.ServerId, .Arguments = "serviceid=" & service.Id & "&updateid=" & update.Id})
            Next
            perServer = Me.CheckBoxTaskPerServer.Checked
            Return Nothing
        End Function

        ''' <summary>A batch update's step: the update applied to the service's folder.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As Specialized.NameValueCollection = Nothing
            Dim service As Service = ServiceTaskDetails.StepService(taskStep, settings)
            Dim update As GameUpdate = ObjectBase.GetById(Of GameUpdate)(CInt(Val(settings("updateid"))))
            If update Is Nothing Then Throw New InvalidOperationException("The update of the task does not exist.")
            service.InstallUpdate(update)
            taskStep.AppendLog(service.GameShortNameAndConnectionInfo & ": the update " & update.Name & " has been installed.")
        End Sub
    End Class
End Namespace
