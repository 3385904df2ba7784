Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a script's run on a service (~/Interface/GameHosting/UserControls/ServiceExecuteScript.ascx):
    ''' the game's script of ?scriptid= run in the folder of the service of ?serviceid= when saved, its
    ''' output in the service's log. The form (FormViewer1) of what a script asks is empty: a script
    ''' keeps no form here.
    ''' </summary>
    Public Class ServiceExecuteScript
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents FormViewer1 As Web.Base.FormViewer
        Protected WithEvents PanelConfig As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewConfig As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageExecuteScript As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub

        ''' <summary>Save runs the script and tells its exit code.</summary>
        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            Dim service As Service = Service.GetSelectedService()
            If e.Item.Value <> "save" OrElse service Is Nothing OrElse service.Server Is Nothing Then Return
            Dim script As GameScript = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameScript)(CInt(Val(Me.Request.QueryString("scriptid"))))
            If script Is Nothing OrElse script.GameId <> service.GameId Then
                Me.TabToolBar1.ShowError("Select a script of the service's game.")
                Return
            End If
            Dim exitCode As Integer = service.ExecuteScript(script, Nothing)
            If exitCode = 0 OrElse script.IgnoreExecutionErrors Then
                Me.TabToolBar1.ShowInformation(String.Format("The script has run (exit code {0}); its output is in the service's log.", exitCode))
            Else
                Me.TabToolBar1.ShowError(String.Format("The script ended with exit code {0}; its output is in the service's log.", exitCode))
            End If
        End Sub
    End Class
End Namespace
