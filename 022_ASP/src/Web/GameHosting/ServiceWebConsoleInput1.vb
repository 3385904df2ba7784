Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's web console input (~/Interface/GameHosting/UserControls/ServiceWebConsoleInput.ascx):
    ''' the command box of the service of ?serviceid=: a command entered goes to the console (the
    ''' input) of the service's running executable; when none runs, a message says it was not sent.
    ''' </summary>
    Public Class ServiceWebConsoleInput1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelRConPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelRConCommand As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCommand As Telerik.Web.UI.RadTextBox
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub

        Private Sub TextBoxCommand_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCommand.TextChanged
            Dim service As Service = Service.GetSelectedService()
            If service Is Nothing OrElse Me.TextBoxCommand.Text.Length = 0 Then Return
            If Not service.SendConsoleInput(Me.TextBoxCommand.Text) Then
                ' Nothing runs to take it: said below the command box.
                Dim message As New TCAdmin.SDK.Web.UI.Message()
                message.ShowError("The service is not running: the command was not sent.")
                Me.PanelContainer.Controls.Add(message)
            End If
            Me.TextBoxCommand.Text = String.Empty
        End Sub
    End Class
End Namespace
