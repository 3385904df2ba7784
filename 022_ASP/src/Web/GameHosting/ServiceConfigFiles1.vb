Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's config files (~/Interface/GameHosting/UserControls/ServiceConfigFiles.ascx):
    ''' the config files of the game of the service of ?serviceid=, each opened in the text editor or
    ''' in the configuration editor (the form viewer draws its form).
    ''' </summary>
    Public Class ServiceConfigFiles1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabConfigFiles As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripConfigFilesLines As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents GridConfigFiles As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents PageViewConfigFiles As Telerik.Web.UI.RadPageView
        Protected WithEvents TextBoxEditor As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewTextEditor As Telerik.Web.UI.RadPageView
        Protected WithEvents FormViewer1 As Web.Base.FormViewer
        Protected WithEvents PageViewConfigEditor As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageConfigFiles As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        Private _service As Service

        ''' <summary>The texts of the rows' buttons.</summary>
        Protected ReadOnly Property Button_TextEditor As String = "Text Editor"
        Protected ReadOnly Property Button_ConfigEditor As String = "Configuration Editor"

        Protected Overrides Sub OnLoad(e As EventArgs)
            _service = Service.GetSelectedService()
            Me.PanelContainer.Visible = _service IsNot Nothing
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>The config files of the service's game, in their view order.</summary>
        Private Sub GridConfigFiles_NeedDataSource(sender As Object, e As EventArgs) Handles GridConfigFiles.NeedDataSource
            Dim files As List(Of GameConfigFile) = If(_service Is Nothing, New List(Of GameConfigFile)(), ObjectBase.GetList(Of GameConfigFile)().FindAll(Function(f) f.GameId = _service.GameId))
            Me.GridConfigFiles.DataSource = files.OrderBy(Function(f) f.ViewOrder).Select(Function(f) New With {
                .FileId = f.Id, .Name = f.RelativePath, .DisplayName = If(f.HideFilePath, f.Description, f.RelativePath), .Description = f.Description,
                .GroupName = String.Empty, .IconImage = String.Empty, .ShowTextEditor = True, .ShowConfigEditor = f.EnableConfigurationEditor}).ToList()
        End Sub

        Protected Sub GridLinkButtonLoad(sender As Object, e As EventArgs)
        End Sub

        ''' <summary>
        ''' The configuration editor draws the file's form; the file's text and values, and writing
        ''' them back, are in the service's folder, the monitor's (not here yet).
        ''' </summary>
        Protected Sub GridLinkButtonClick(sender As Object, e As EventArgs)
            Dim button As TCAdmin.SDK.Web.UI.LinkButton = DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton)
            Dim file As GameConfigFile = ObjectBase.GetById(Of GameConfigFile)(CInt(button.CommandArgument))
            If file Is Nothing OrElse _service Is Nothing OrElse file.GameId <> _service.GameId Then Return
            If button.CommandName = "ConfigEditor" Then Me.FormViewer1.LoadForm(DynamicFormItem.FromXml(file.FormItems))
        End Sub
    End Class
End Namespace
