Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's mods (~/Interface/GameHosting/UserControls/ServiceMods.ascx): the
    ''' mods of the game of the service of ?serviceid=, to install or uninstall in its folder. A mod that
    ''' asks for settings (the configuration editor, or a choice) is installed from InstallMod.aspx.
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

        ''' <summary>A row's buttons: Install while the service hasn't the mod, Uninstall while it has it and the mod may be uninstalled; the row's status says which.</summary>
        Protected Sub LinkButton_Load(sender As Object, e As EventArgs)
            AddHandler DirectCast(sender, System.Web.UI.Control).PreRender, AddressOf LinkButton_PreRender
        End Sub

        Private Sub LinkButton_PreRender(sender As Object, e As EventArgs)
            Dim button As System.Web.UI.WebControls.LinkButton = DirectCast(sender, System.Web.UI.WebControls.LinkButton)
            Dim service As Service = Service.GetSelectedService()
            Dim item As GameMod = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameMod)(CInt(Val(button.CommandArgument)))
            If service Is Nothing OrElse item Is Nothing Then Return
            Dim installed As Boolean = service.InstalledMods.Contains(item.Id)
            button.Visible = If(button.CommandName = "Install", Not installed, installed AndAlso item.Uninstallable)
            Dim status As System.Web.UI.ITextControl = TryCast(button.NamingContainer.FindControl("LabelStatus"), System.Web.UI.ITextControl)
            If status IsNot Nothing Then status.Text = If(installed, "Installed", String.Empty)
        End Sub

        ''' <summary>Installs the mod of the row in the service's folder (through InstallMod.aspx when it asks for settings), or uninstalls it.</summary>
        Protected Sub LinkButton_Click(sender As Object, e As EventArgs)
            Dim button As System.Web.UI.WebControls.LinkButton = DirectCast(sender, System.Web.UI.WebControls.LinkButton)
            Dim service As Service = Service.GetSelectedService()
            Dim item As GameMod = TCAdmin.SDK.Objects.ObjectBase.GetById(Of GameMod)(CInt(Val(button.CommandArgument)))
            If service Is Nothing OrElse item Is Nothing OrElse item.GameId <> service.GameId Then Return
            Try
                If button.CommandName = "Uninstall" Then
                    service.UninstallMod(item)
                    Me.TabToolBar1.ShowInformation("The mod has been uninstalled.")
                ElseIf item.InstallType = "Silent" OrElse item.InstallType = "DefaultValues" OrElse Service.GetConfigEditorForms(service.GameId).Count = 0 Then
                    ShowInstalled(Me.TabToolBar1, item, service.InstallMod(item))
                Else
                    Me.Response.Redirect(String.Format("~/Interface/GameHosting/InstallMod.aspx?serviceid={0}&modid={1}", service.Id, item.Id), False)
                End If
            Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is IO.IOException
                Me.TabToolBar1.ShowError(ex.Message)
            End Try
        End Sub

        ''' <summary>The toolbar's message after an install: its refusal, else the mod's install message.</summary>
        Private Shared Sub ShowInstalled(toolBar As Web.Base.TabToolBar, item As GameMod, refusal As String)
            If refusal IsNot Nothing Then
                toolBar.ShowError(refusal)
            Else
                toolBar.ShowInformation(If(String.IsNullOrEmpty(item.InstallMessage), "The mod has been installed.", item.InstallMessage))
            End If
        End Sub
    End Class
End Namespace
