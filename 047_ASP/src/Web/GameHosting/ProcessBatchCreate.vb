Imports System.Collections.Specialized
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch create tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchCreate.ascx): creates game services of one
    ''' game for an owner, so many on each server (its number in the servers' list), one task per server
    ''' with a step a service (Run), each made as the create game server form makes one: on the server's
    ''' first IP at the game's first free port, its config files written with their default values or
    ''' the configuration editor's.
    ''' </summary>
    Public Class ProcessBatchCreate
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelOwner As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents UsersOwner As Web.Base.Users2
        Protected WithEvents LabelGame As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListGame As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelSlots As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents NumericTextBoxSlots As TCAdmin.SDK.Web.UI.NumericTextBox
        Protected WithEvents CheckBoxPrivate As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents CheckBoxBranded As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRGameServerBranded As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCreateUsing As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonDefaultValues As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonConfigEditor As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents PlaceHolderCreateSettings As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents RepeaterServers As System.Web.UI.WebControls.Repeater
        Protected WithEvents RadScriptBlock As Telerik.Web.UI.RadScriptBlock

        Public Const Kind As String = "~/Interface/GameHosting/UserControls/ProcessBatchCreate.ascx"

        Private ReadOnly Property SelectedGame As Game
            Get
                Return ObjectBase.GetById(Of Game)(CInt(Val(Me.DropDownListGame.SelectedValue)))
            End Get
        End Property

        ''' <summary>The games offered for creation and the servers; the game's slots when it changes; the configuration editor shows the forms of its config files.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.DropDownListGame.Items.Count = 0 Then
                Me.DropDownListGame.DataSource = ObjectBase.GetList(Of Game)().FindAll(Function(g) g.ShowInCreateList AndAlso Not g.IsVoiceServer)
                Me.DropDownListGame.DataBind()
                Me.RepeaterServers.DataSource = ObjectBase.GetList(Of Server)()
                Me.RepeaterServers.DataBind()
            End If
            Dim game As Game = Me.SelectedGame
            If game Is Nothing Then Return
            If CStr(Me.ViewState("Game")) <> game.Id.ToString() Then
                Me.ViewState("Game") = game.Id.ToString()
                Me.NumericTextBoxSlots.Value = game.DefaultSlots
            End If
            Dim forms As List(Of KeyValuePair(Of Integer, String)) = Service.GetConfigEditorForms(game.Id)
            Me.RadioButtonDefaultValues.Enabled = forms.Count > 0
            Me.RadioButtonConfigEditor.Enabled = forms.Count > 0
            If Me.RadioButtonConfigEditor.Checked Then Global.Web.Base.FormViewer.AddForms(Me.PlaceHolderCreateSettings, forms)
        End Sub

        ''' <summary>A step a service to create on each server, with the owner, game, slots and config files' values; always one task per server.</summary>
        Public Function GetSteps(steps As List(Of TaskStep), ByRef perServer As Boolean) As String
            Dim owner As User = ObjectBase.GetById(Of User)(CInt(Val(Me.UsersOwner.SelectedValue)))
            Dim game As Game = Me.SelectedGame
            If owner Is Nothing Then Return "Select the owner of the services."
            If game Is Nothing Then Return "Select a game."
            If Not Me.NumericTextBoxSlots.Value.HasValue Then Return "Enter the services' slots."
            Dim values As New Dictionary(Of Integer, Dictionary(Of String, String))()
            Dim message As String = Global.Web.Base.FormViewer.GetFormsValues(Me.PlaceHolderCreateSettings, values)
            If message IsNot Nothing Then Return message
            Dim arguments As NameValueCollection = System.Web.HttpUtility.ParseQueryString(String.Empty)
            arguments("userid") = owner.Id.ToString()
            arguments("gameid") = game.Id.ToString()
            arguments("slots") = CInt(Me.NumericTextBoxSlots.Value.Value).ToString()
            arguments("private") = Me.CheckBoxPrivate.Checked.ToString()
            arguments("branded") = Me.CheckBoxBranded.Checked.ToString()
            For Each file As KeyValuePair(Of Integer, Dictionary(Of String, String)) In values
                For Each value As KeyValuePair(Of String, String) In file.Value
                    arguments(file.Key & "." & value.Key) = value.Value
                Next
            Next
            For Each item As System.Web.UI.WebControls.RepeaterItem In Me.RepeaterServers.Items
                Dim count As Double? = DirectCast(item.FindControl("NumericTextBoxServices"), TCAdmin.SDK.Web.UI.NumericTextBox).Value
                Dim serverId As Integer = CInt(Val(DirectCast(item.FindControl("HiddenFieldServerId"), TCAdmin.SDK.Web.UI.HiddenField).Value))
                For number As Integer = 1 To CInt(If(count, 0))
                    steps.Add(New TaskStep With {.Name = "Create " & game.ShortName & " service " & number, .ActionType = Kind, .ServerId = serverId, .Arguments = arguments.ToString()})
                Next
            Next
            perServer = True
            Return If(steps.Count = 0, "Enter the number of services to create on a server.", Nothing)
        End Function

        ''' <summary>A batch create's step: the service made on the step's server for the owner, its folder written with its config files.</summary>
        Public Shared Sub Run(taskStep As TaskStep)
            Dim settings As NameValueCollection = System.Web.HttpUtility.ParseQueryString(If(taskStep.Arguments, String.Empty))
            Dim owner As User = ObjectBase.GetById(Of User)(CInt(Val(settings("userid"))))
            Dim game As Game = ObjectBase.GetById(Of Game)(CInt(Val(settings("gameid"))))
            Dim server As Server = ObjectBase.GetById(Of Server)(taskStep.ServerId)
            If owner Is Nothing OrElse game Is Nothing OrElse server Is Nothing Then Throw New InvalidOperationException("The owner, game or server of the task does not exist.")
            Dim ip As ServerIp = server.GetIps().FirstOrDefault()
            If ip Is Nothing Then Throw New InvalidOperationException("The server " & server.Name & " has no IP address.")
            Dim port As Integer = TCAdmin.GameHosting.SDK.Objects.Service.GetFreePort(game, ip.IpAddress)
            Dim portOffset As Integer = port - game.GamePort
            Dim service As New Service With {.UserId = owner.Id, .ServerId = server.Id, .GameId = game.Id, .GameShortName = game.ShortName,
                .Name = game.Name, .IpAddress = ip.IpAddress, .GamePort = port,
                .QueryPort = If(game.QueryPort = 0, 0, game.QueryPort + portOffset), .RConPort = If(game.RConPort = 0, 0, game.RConPort + portOffset),
                .Slots = CInt(Val(settings("slots"))), .Private = settings("private") = Boolean.TrueString, .Branded = settings("branded") = Boolean.TrueString}
            service.Save()
            service.CreateFiles(ServiceReinstall1.StepValues(settings))
            taskStep.AppendLog(service.GameShortNameAndConnectionInfo & ": created for " & owner.UserName & ".")
        End Sub
    End Class
End Namespace
