Imports System.Text.RegularExpressions
Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's config files (~/Interface/GameHosting/UserControls/ServiceConfigFiles.ascx):
    ''' the config files of the game of the service of ?serviceid=, each opened in the text editor or
    ''' in the configuration editor (the form viewer draws its form), and saved to the service's
    ''' folder through the monitor of its server.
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

        ''' <summary>The config file being edited (its id in the view state), or Nothing.</summary>
        Private ReadOnly Property EditedFile As GameConfigFile
            Get
                Dim file As GameConfigFile = ObjectBase.GetById(Of GameConfigFile)(CInt(If(Me.ViewState("FileId"), 0)))
                Return If(file IsNot Nothing AndAlso _service IsNot Nothing AndAlso file.GameId = _service.GameId, file, Nothing)
            End Get
        End Property

        ''' <summary>The list, or the file opened in the text editor or the configuration editor (whose form is drawn on every request), with Save.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            _service = Service.GetSelectedService()
            If _service IsNot Nothing AndAlso _service.Server Is Nothing Then _service = Nothing
            Me.PanelContainer.Visible = _service IsNot Nothing
            MyBase.OnLoad(e)
            Dim file As GameConfigFile = Me.EditedFile
            ShowEditor(If(file Is Nothing, Nothing, CStr(Me.ViewState("Mode"))))
            If file IsNot Nothing AndAlso CStr(Me.ViewState("Mode")) = "ConfigEditor" Then Me.FormViewer1.LoadForm(DynamicFormItem.FromXml(file.FormItems))
        End Sub

        Private Sub ShowEditor(mode As String)
            Me.PageViewConfigFiles.Visible = mode Is Nothing
            Me.PageViewTextEditor.Visible = mode = "TextEditor"
            Me.PageViewConfigEditor.Visible = mode = "ConfigEditor"
            Me.TabToolBar1.ButtonSave.Visible = mode IsNot Nothing
            Me.TabToolBar1.ButtonDelete.Visible = False
        End Sub

        ''' <summary>The values the service keeps for the file, with those the file in the service's folder holds for the template's variables when the config file reads them back.</summary>
        Private Function FileValues(file As GameConfigFile) As Dictionary(Of String, String)
            Dim values As Dictionary(Of String, String) = _service.GetConfigValues(file)
            If Not file.ReadValues Then Return values
            Dim lines As String() = _service.ReadConfigFile(file).Split({vbCrLf, vbLf}, StringSplitOptions.None)
            For Each templateLine As String In file.Template.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                ' The template's line, its variables as the parts to read.
                Dim names As New List(Of String)()
                Dim pattern As String = "^" & Regex.Replace(Regex.Escape(templateLine), "\\?[$!]\\\[([A-Za-z0-9_.]+)]",
                    Function(m)
                        names.Add(m.Groups(1).Value)
                        Return "(.*?)"
                    End Function) & "$"
                If names.Count = 0 Then Continue For
                Dim found As Match = lines.Select(Function(line) Regex.Match(line, pattern)).FirstOrDefault(Function(m) m.Success)
                If found Is Nothing Then Continue For
                For i As Integer = 0 To names.Count - 1
                    values(names(i)) = found.Groups(i + 1).Value
                Next
            Next
            Return values
        End Function

        ''' <summary>The config files of the service's game, in their view order.</summary>
        Private Sub GridConfigFiles_NeedDataSource(sender As Object, e As EventArgs) Handles GridConfigFiles.NeedDataSource
            Dim files As List(Of GameConfigFile) = If(_service Is Nothing, New List(Of GameConfigFile)(), ObjectBase.GetList(Of GameConfigFile)().FindAll(Function(f) f.GameId = _service.GameId))
            Me.GridConfigFiles.DataSource = files.OrderBy(Function(f) f.ViewOrder).Select(Function(f) New With {
                .FileId = f.Id, .Name = f.RelativePath, .DisplayName = If(f.HideFilePath, f.Description, f.RelativePath), .Description = f.Description,
                .GroupName = String.Empty, .IconImage = String.Empty, .ShowTextEditor = True, .ShowConfigEditor = f.EnableConfigurationEditor}).ToList()
        End Sub

        Protected Sub GridLinkButtonLoad(sender As Object, e As EventArgs)
        End Sub

        ''' <summary>Opens the file of the row in the text editor (the file's text in the service's folder) or in the configuration editor (its form with the values kept for it or read from the file).</summary>
        Protected Sub GridLinkButtonClick(sender As Object, e As EventArgs)
            Dim button As TCAdmin.SDK.Web.UI.LinkButton = DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton)
            Me.ViewState("FileId") = CInt(button.CommandArgument)
            Me.ViewState("Mode") = button.CommandName
            Dim file As GameConfigFile = Me.EditedFile
            If file Is Nothing Then Return
            ShowEditor(button.CommandName)
            If button.CommandName = "TextEditor" Then Me.TextBoxEditor.Text = _service.ReadConfigFile(file)
            If button.CommandName = "ConfigEditor" Then
                Me.FormViewer1.LoadForm(DynamicFormItem.FromXml(file.FormItems))
                Me.FormViewer1.SetValues(FileValues(file))
            End If
        End Sub

        ''' <summary>Save writes the file in the service's folder: the editor's text, or the template with the form's values (refused while a required value is missing).</summary>
        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            Dim file As GameConfigFile = Me.EditedFile
            If e.Item.Value <> "save" OrElse file Is Nothing Then Return
            If CStr(Me.ViewState("Mode")) = "TextEditor" Then
                _service.SaveConfigFile(file, Me.TextBoxEditor.Text)
            Else
                Dim message As String = Me.FormViewer1.ValidateForm()
                If message IsNot Nothing Then
                    Me.TabToolBar1.ShowError(message)
                    Return
                End If
                _service.WriteConfigFile(file, Me.FormViewer1.GetValues())
            End If
            Me.TabToolBar1.ShowInformation("The config file has been saved.")
        End Sub
    End Class
End Namespace
