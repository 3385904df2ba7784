Imports System.Web.UI.HtmlControls
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of a recurring task's action form
    ''' (~/Interface/TaskScheduler/UserControls/RecurringAction.ascx): the kind of action (the kinds
    ''' the modules offer), the server it runs on when the kind asks for one, and the kind's own
    ''' settings control where the site holds it (its settings: Arguments). Its Apply, Delete and Cancel buttons raise their
    ''' commands (Update, Delete, Cancel) to the form that holds it.
    ''' </summary>
    Public Class RecurringAction
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelUserControls As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListUserControls As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers As Global.Web.Base.ServerSelection
        Protected WithEvents TRServer As HtmlTableRow
        Protected WithEvents PlaceHolderUserControl As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents ButtonApply As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonDelete As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents ButtonCancel As TCAdmin.SDK.Web.UI.Button
        Protected WithEvents Message1 As TCAdmin.SDK.Web.UI.Message
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _settings As Global.Web.Base.ActionSettings

        ''' <summary>The chosen kind of action, or Nothing.</summary>
        Public ReadOnly Property ActionType As RecurringActionType
            Get
                Return RecurringActionType.GetList().Find(Function(k) k.UniqueKeyValue = Me.DropDownListUserControls.SelectedValue)
            End Get
        End Property

        ''' <summary>The chosen server when the kind runs on one, else 0.</summary>
        Public ReadOnly Property ServerId As Integer
            Get
                Dim id As Integer
                If Me.ActionType Is Nothing OrElse Not Me.ActionType.RunsOnServer OrElse Not Integer.TryParse(Me.Servers.SelectedValue, id) Then Return 0
                Return id
            End Get
        End Property

        ''' <summary>The settings of the chosen kind's control (Nothing: it has none).</summary>
        Public ReadOnly Property Arguments As String
            Get
                Return If(_settings Is Nothing, Nothing, _settings.Arguments)
            End Get
        End Property

        Public Sub ShowError(text As String)
            Me.Message1.ShowError(text)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Me.DropDownListUserControls.Items.Count = 0 Then
                Me.DropDownListUserControls.DataSource = RecurringActionType.GetList()
                Me.DropDownListUserControls.DataBind()
            End If
            Dim kind As RecurringActionType = Me.ActionType
            If kind Is Nothing Then Return
            ' The kind's settings control, where the site has it compiled; loaded here so that its posted
            ' fields are read. It keeps no view state, as the kind may change from one request to the next.
            Dim control As System.Web.UI.Control
            Try
                control = Me.LoadControl(kind.UniqueKeyValue)
            Catch ex As System.Web.HttpException
                Return
            End Try
            control.ID = "Settings"
            control.EnableViewState = False
            Me.PlaceHolderUserControl.Controls.Add(control)
            _settings = TryCast(control, Global.Web.Base.ActionSettings)
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim kind As RecurringActionType = Me.ActionType
            Me.TRServer.Visible = kind IsNot Nothing AndAlso kind.RunsOnServer
        End Sub
    End Class
End Namespace
