Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's mods (~/Interface/GameHosting/UserControls/ServiceMods.ascx): the
    ''' mods of the game of the service of ?serviceid=, to install or uninstall. Which of them the
    ''' service has is the monitor's to tell (not here yet): the grid stays empty.
    ''' </summary>
    Public Class ServiceMods1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabMods As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMods As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents GridMods As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents PageViewMods As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageMods As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The texts of the rows' buttons.</summary>
        Protected ReadOnly Property Button_Install As String = "Install"
        Protected ReadOnly Property Button_Uninstall As String = "Uninstall"

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub

        ''' <summary>A row's install and uninstall buttons; what they do to the service's files is the monitor's work (not here yet).</summary>
        Protected Sub LinkButton_Load(sender As Object, e As EventArgs)
        End Sub

        Protected Sub LinkButton_Click(sender As Object, e As EventArgs)
        End Sub
    End Class
End Namespace
