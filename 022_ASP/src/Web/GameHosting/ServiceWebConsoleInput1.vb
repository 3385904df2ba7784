Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's web console input (~/Interface/GameHosting/UserControls/ServiceWebConsoleInput.ascx):
    ''' the command box of the service of ?serviceid=. Sending the command to the running service is
    ''' the monitor's work (not here yet).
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
    End Class
End Namespace
