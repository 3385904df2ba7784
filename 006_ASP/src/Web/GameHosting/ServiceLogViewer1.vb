Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's log viewer (~/Interface/GameHosting/UserControls/ServiceLogViewer.ascx):
    ''' the log files in the folder of the service of ?serviceid=. The service's folder is the
    ''' monitor's (not here yet): the grid stays empty.
    ''' </summary>
    Public Class ServiceLogViewer1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LogFiles As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The texts of the rows' buttons.</summary>
        Protected ReadOnly Property Button_Download As String = "Download"
        Protected ReadOnly Property Button_StreamFile As String = "Stream"
        Protected ReadOnly Property Button_NewWindow As String = "New Window"

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub

        ''' <summary>A row's download and stream buttons; reading the service.s log files is the monitor's work (not here yet).</summary>
        Protected Sub GridLinkButtonLoad(sender As Object, e As EventArgs)
        End Sub

        Protected Sub GridLinkButtonClick(sender As Object, e As EventArgs)
        End Sub
    End Class
End Namespace
