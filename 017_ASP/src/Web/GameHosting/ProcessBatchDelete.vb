Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch delete tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchDelete.ascx): deletes the game services of the
    ''' server and game chosen that are picked, a step each (Run).
    ''' </summary>
    Public Class ProcessBatchDelete
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers1 As Web.Base.ServerSelection
        Protected WithEvents LabelGame As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServices As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBoxServices As TCAdmin.SDK.Web.UI.ListBox

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ProcessBatchDelete.ascx"

        ''' <summary>The games; the services of the game chosen on the server chosen, listed again when either changes.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.DropDownListGame.Items.Count = 0 Then
                Me.Servers1.DataBind()
                Me.DropDownListGame.DataSource = ObjectBase.GetList(Of Game)()
                Me.DropDownListGame.DataBind()
            End If
            Dim shown As String = Me.Servers1.SelectedValue & "/" & Me.DropDownListGame.SelectedValue
            If CStr(Me.ViewState("Shown")) = shown Then Return
            Me.ViewState("Shown") = shown
            Me.ListBoxServices.Items.Clear()
            For Each service As Service In ObjectBase.GetList(Of Service)().FindAll(Function(s) s.ServerId.ToString() = Me.Servers1.SelectedValue AndAlso s.GameId.ToString() = Me.DropDownListGame.SelectedValue)
                Me.ListBoxServices.Items.Add(New System.Web.UI.WebControls.ListItem(service.GameShortNameAndConnectionInfo, service.Id.ToString()))
            Next
        End Sub

        ''' <summary>A step a service picked.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            For Each i As Integer In Me.ListBoxServices.GetSelectedIndices()
                Dim service As Service = ObjectBase.GetById(Of Service)(CInt(Me.ListBoxServices.Items(i).Value))
                If service IsNot Nothing Then steps.Add(New TaskStep With {.Name = "Delete " & service.GameShortNameAndConnectionInfo, .ActionType = Kind, .ServerId = service.ServerId, .Arguments = "serviceid=" & service.Id})
            Next
            Return If(steps.Count = 0, "Select the services to delete.", Nothing)
        End Function

        ''' <summary>A batch delete's step: the service stopped, its folder removed from its server, and deleted.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim service As Service = ServiceTaskDetails.StepService(taskStep, Nothing)
            service.Delete()
            taskStep.AppendLog(service.GameShortNameAndConnectionInfo & ": deleted.")
        End Sub
    End Class
End Namespace
