Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch mod install tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchModInstall.ascx): installs a game mod on the
    ''' game's services of the servers chosen that haven't it, a step each (Run), as a service's own mod
    ''' install does.
    ''' </summary>
    Public Class ProcessBatchModInstall
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Label2Game As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Game As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Mod As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Mod As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Servers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox2Servers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents CheckBoxTaskPerServer As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRTaskPerServer As System.Web.UI.HtmlControls.HtmlTableRow

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ProcessBatchModInstall.ascx"

        ''' <summary>The games and servers; the mods of the game chosen, listed again when it changes.</summary>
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
            Me.DropDownList2Mod.Items.Clear()
            For Each item As GameMod In ObjectBase.GetList(Of GameMod)().FindAll(Function(m) m.GameId.ToString() = Me.DropDownList2Game.SelectedValue).OrderBy(Function(m) m.Name)
                Me.DropDownList2Mod.Items.Add(New System.Web.UI.WebControls.ListItem(item.Name, item.Id.ToString()))
            Next
        End Sub

        ''' <summary>A step a service of the game on the servers chosen that hasn't the mod; its task is one per server when ticked.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            Dim item As GameMod = ObjectBase.GetById(Of GameMod)(CInt(Val(Me.DropDownList2Mod.SelectedValue)))
            Dim servers As List(Of String) = Me.ListBox2Servers.GetSelectedIndices().Select(Function(i) Me.ListBox2Servers.Items(i).Value).ToList()
            If item Is Nothing Then Return "Select the mod to install."
            If servers.Count = 0 Then Return "Select the servers."
            For Each service As Service In ObjectBase.GetList(Of Service)().FindAll(Function(s) s.GameId = item.GameId AndAlso servers.Contains(s.ServerId.ToString()) AndAlso Not s.InstalledMods.Contains(item.Id))
                steps.Add(New TaskStep With {.Name = "Install " & item.Name & " on " & service.GameShortNameAndConnectionInfo, .ActionType = Kind, .ServerId = service.ServerId, .Arguments = "serviceid=" & service.Id & "&modid=" & item.Id})
            Next
            perServer = Me.CheckBoxTaskPerServer.Checked
            Return Nothing
        End Function

        ''' <summary>A batch mod install's step: the mod installed in the service's folder; a mod the service can't take fails the step with the reason.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As Specialized.NameValueCollection = Nothing
            Dim service As Service = ServiceTaskDetails.StepService(taskStep, settings)
            Dim item As GameMod = ObjectBase.GetById(Of GameMod)(CInt(Val(settings("modid"))))
            If item Is Nothing Then Throw New InvalidOperationException("The mod of the task does not exist.")
            Dim refusal As String = service.InstallMod(item)
            If refusal IsNot Nothing Then Throw New InvalidOperationException(refusal)
            taskStep.AppendLog(service.GameShortNameAndConnectionInfo & ": " & If(String.IsNullOrEmpty(item.InstallMessage), "the mod " & item.Name & " has been installed.", item.InstallMessage))
        End Sub
    End Class
End Namespace
