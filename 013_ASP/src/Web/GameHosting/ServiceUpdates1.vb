Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's updates (~/Interface/GameHosting/UserControls/ServiceUpdates.ascx):
    ''' the updates of the game of the service of ?serviceid=, to install. Which of them the service
    ''' has, and installing them in its folder, are the monitor's (not here yet).
    ''' </summary>
    Public Class ServiceUpdates1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabUpdates As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripUpdates As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents GridUpdates As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents PageViewUpdates As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageUpdates As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The texts of the rows' buttons.</summary>
        Protected ReadOnly Property Button_Install As String = "Install"

        ''' <summary>Hides the control when ?serviceid= names no service of a game.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Me.PanelContainer.Visible = service IsNot Nothing AndAlso service.Game IsNot Nothing
        End Sub

        ''' <summary>The updates of the service's game, in their view order.</summary>
        Private Sub GridUpdates_NeedDataSource(sender As Object, e As EventArgs) Handles GridUpdates.NeedDataSource
            Dim service As Service = Service.GetSelectedService()
            Dim updates As List(Of GameUpdate) = If(service Is Nothing, New List(Of GameUpdate)(), TCAdmin.SDK.Objects.ObjectBase.GetList(Of GameUpdate)().FindAll(Function(u) u.GameId = service.GameId))
            Me.GridUpdates.DataSource = updates.OrderBy(Function(u) u.ViewOrder).Select(Function(u) New With {.UpdateId = u.Id, .Name = u.Name, .Comments = u.Comments}).ToList()
        End Sub

        ''' <summary>A row's install button; what it does to the service's files is the monitor's work (not here yet).</summary>
        Protected Sub LinkButton_Load(sender As Object, e As EventArgs)
        End Sub

        Protected Sub LinkButton_Click(sender As Object, e As EventArgs)
        End Sub
    End Class
End Namespace
