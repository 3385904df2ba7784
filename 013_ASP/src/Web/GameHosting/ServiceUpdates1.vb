Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's updates (~/Interface/GameHosting/UserControls/ServiceUpdates.ascx):
    ''' the updates of the game of the service of ?serviceid=, to apply to its folder; an update the
    ''' service has is applied again only when it is reinstallable.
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

        ''' <summary>A row's install button, shown while the service hasn't the update or the update is reinstallable; the row's status says whether it has it.</summary>
        Protected Sub LinkButton_Load(sender As Object, e As EventArgs)
            AddHandler DirectCast(sender, System.Web.UI.Control).PreRender, AddressOf LinkButton_PreRender
        End Sub

        Private Sub LinkButton_PreRender(sender As Object, e As EventArgs)
            Dim button As System.Web.UI.WebControls.LinkButton = DirectCast(sender, System.Web.UI.WebControls.LinkButton)
            Dim service As Service = Service.GetSelectedService()
            Dim update As GameUpdate = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameUpdate)(CInt(Val(button.CommandArgument)))
            If service Is Nothing OrElse update Is Nothing Then Return
            Dim installed As Boolean = service.InstalledUpdates.Contains(update.Id)
            button.Visible = Not installed OrElse update.Reinstallable
            Dim status As System.Web.UI.ITextControl = TryCast(button.NamingContainer.FindControl("LabelStatus"), System.Web.UI.ITextControl)
            If status IsNot Nothing Then status.Text = If(installed, "Installed", String.Empty)
        End Sub

        ''' <summary>Applies the update of the row to the service's folder.</summary>
        Protected Sub LinkButton_Click(sender As Object, e As EventArgs)
            Dim service As Service = Service.GetSelectedService()
            Dim update As GameUpdate = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameUpdate)(CInt(Val(DirectCast(sender, System.Web.UI.WebControls.LinkButton).CommandArgument)))
            If service Is Nothing OrElse service.Server Is Nothing OrElse update Is Nothing OrElse update.GameId <> service.GameId Then Return
            Try
                service.InstallUpdate(update)
                Me.TabToolBar1.ShowInformation("The update has been installed.")
            Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is IO.IOException
                Me.TabToolBar1.ShowError(ex.Message)
            End Try
        End Sub
    End Class
End Namespace
