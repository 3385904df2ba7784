Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the restart services tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessRestartServices.ascx): starts, stops or restarts the
    ''' services of the games chosen on the servers chosen, a step each of the restart task's kind.
    ''' </summary>
    Public Class ProcessRestartServices
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Label1Action As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList1Action As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBox1OnlyIfEmpty As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents Label1Servers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox1Servers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents Label1Games As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox1Games As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents CheckBoxTaskPerServer As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRTaskPerServer As System.Web.UI.HtmlControls.HtmlTableRow

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.ListBox1Servers.Items.Count > 0 Then Return
            Me.ListBox1Servers.DataSource = ObjectBase.GetList(Of Server)()
            Me.ListBox1Servers.DataBind()
            Me.ListBox1Games.DataSource = ObjectBase.GetList(Of Game)()
            Me.ListBox1Games.DataBind()
        End Sub

        ''' <summary>A step a service of the games on the servers chosen: the action chosen, of the restart task's kind (RestartServiceTaskDetails.Run); its task is one per server when ticked.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            Dim servers As List(Of String) = Me.ListBox1Servers.GetSelectedIndices().Select(Function(i) Me.ListBox1Servers.Items(i).Value).ToList()
            Dim games As List(Of String) = Me.ListBox1Games.GetSelectedIndices().Select(Function(i) Me.ListBox1Games.Items(i).Value).ToList()
            If servers.Count = 0 OrElse games.Count = 0 Then Return "Select the servers and the games."
            Dim action As String = Me.DropDownList1Action.SelectedItem.Text
            For Each service As Service In ObjectBase.GetList(Of Service)().FindAll(Function(s) servers.Contains(s.ServerId.ToString()) AndAlso games.Contains(s.GameId.ToString()))
                steps.Add(New TaskStep With {.Name = action & " " & service.GameShortNameAndConnectionInfo, .ActionType = RestartServiceTaskDetails.Kind, .ServerId = service.ServerId,
                    .Arguments = "serviceid=" & service.Id & "&action=" & action.ToLowerInvariant() & "&players=" & If(Me.CheckBox1OnlyIfEmpty.Checked, "skip", "force")})
            Next
            perServer = Me.CheckBoxTaskPerServer.Checked
            Return Nothing
        End Function
    End Class
End Namespace
