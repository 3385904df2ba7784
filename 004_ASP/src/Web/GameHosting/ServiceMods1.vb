Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's mods (~/Interface/GameHosting/UserControls/ServiceMods.ascx): the
    ''' mods of the game of the service of ?serviceid=, to install or uninstall. Which of them the
    ''' service has, and installing them in its folder, are the monitor's (not here yet).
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

        ''' <summary>The mods of the service's game, by group and name.</summary>
        Private Sub GridMods_NeedDataSource(sender As Object, e As EventArgs) Handles GridMods.NeedDataSource
            Dim service As Service = Service.GetSelectedService()
            Dim mods As List(Of GameMod) = If(service Is Nothing, New List(Of GameMod)(), TCAdmin.SDK.Objects.ObjectBase.GetList(Of GameMod)().FindAll(Function(m) m.GameId = service.GameId))
            Me.GridMods.DataSource = mods.OrderBy(Function(m) m.ModGroup).ThenBy(Function(m) m.Name).Select(Function(m) New With {
                .ModId = m.Id, .Name = m.Name, .Comments = m.Comments, .HomePageUrl = m.HomePage, .HelpUrl = m.Help}).ToList()
        End Sub

        ''' <summary>A row's install and uninstall buttons; what they do to the service's files is the monitor's work (not here yet).</summary>
        Protected Sub LinkButton_Load(sender As Object, e As EventArgs)
        End Sub

        Protected Sub LinkButton_Click(sender As Object, e As EventArgs)
        End Sub
    End Class
End Namespace
