Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's BukGet plug-ins (~/Interface/GameHosting/UserControls/ServiceBukkitDevApi.ascx):
    ''' shown when the service's game has BukGet enabled, it lists BukGet's categories and plug-ins
    ''' (TCAdmin.GameHosting.SDK.BukGet: the site can't be had, and the page reports that).
    ''' </summary>
    Public Class ServiceBukkitDevApi
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelBukGetCategory As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBukGetCategory As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents GridPlugins As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The texts of the rows' buttons.</summary>
        Protected ReadOnly Property Button_Install As String = "Install"
        Protected ReadOnly Property Button_Uninstall As String = "Uninstall"

        ''' <summary>Asks BukGet for the categories of the plug-ins of the game of the service of ?serviceid=.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            Dim game As Game = If(service Is Nothing, Nothing, service.Game)
            Me.PanelContainer.Visible = game IsNot Nothing AndAlso game.BukGetEnabled
            If Not Me.PanelContainer.Visible OrElse Me.IsPostBack Then Return
            Try
                For Each category As String In TCAdmin.GameHosting.SDK.BukGet.GetCategories(game.BukGetServerType)
                    Me.DropDownListBukGetCategory.Items.Add(category)
                Next
            Catch ex As System.Net.WebException
                Me.TabToolBar1.ShowError(ex.Message)
            End Try
        End Sub

        ''' <summary>A plug-in's install button; installing one into the service's folder is the monitor's work (not here yet).</summary>
        Protected Sub LinkButton_Load(sender As Object, e As EventArgs)
        End Sub

        Protected Sub LinkButton_Click(sender As Object, e As EventArgs)
        End Sub
    End Class
End Namespace
