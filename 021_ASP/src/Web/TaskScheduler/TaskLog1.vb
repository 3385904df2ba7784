Imports TCAdmin.SDK.Objects
Imports TCAdmin.TaskScheduler.SDK.Objects

Namespace Web.TaskScheduler
    ''' <summary>
    ''' Code-behind of the task log (~/Interface/TaskScheduler/UserControls/TaskLog.ascx): the steps of
    ''' the task of ?taskid= (else of the latest task), each with its log.
    ''' </summary>
    Public Class TaskLog1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents RepeaterTaskLog As System.Web.UI.WebControls.Repeater
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>The task whose log is shown.</summary>
        Public Property Task As Task

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonSave.Visible = False
            Me.TabToolBar1.ButtonDelete.Visible = False
            Dim id As Integer
            If Integer.TryParse(Me.Request.QueryString("taskid"), id) Then
                Me.Task = ObjectBase.GetById(Of Task)(id)
            Else
                Me.Task = ObjectBase.GetList(Of Task)().LastOrDefault()
            End If
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Me.Task Is Nothing Then
                Me.TabToolBar1.ShowError("There is no such task.")
                Return
            End If
            Me.RepeaterTaskLog.DataSource = Me.Task.GetSteps()
            Me.RepeaterTaskLog.DataBind()
        End Sub
    End Class
End Namespace
