Imports System.Data
Imports TCAdmin.SDK.Objects
Imports TCAdmin.SDK.Web
Imports Telerik.Web.UI

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the translation of pages (~/Interface/Base/UserControls/TranslatePages.ascx)
    ''' into the language of ?langid= (else the one the user chose at sign-in): a page's title and
    ''' icon text and description (the pages by module), a page category (a module's name) and a
    ''' grid column's header (the columns by stored class). A click in a tree shows the original and
    ''' the translation; Save keeps the translations shown. The pages show their title, the page
    ''' icons their text, and the grids their column headers, in the language the user chose at
    ''' sign-in.
    ''' </summary>
    Public Class TranslatePages1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As RadAjaxManagerProxy
        Protected WithEvents RadScriptBlock1 As RadScriptBlock
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelSelectedLanguage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelSelectedLanguageDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadTabStripLanguageDetails As RadTabStrip
        Protected WithEvents TabPages As RadTab
        Protected WithEvents TabCategories As RadTab
        Protected WithEvents TabGridColumns As RadTab
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents RadMultiPagePages As RadMultiPage
        Protected WithEvents PageViewPages As RadPageView
        Protected WithEvents RadSplitter1 As RadSplitter
        Protected WithEvents RadPaneLeft As RadPane
        Protected WithEvents TreeViewPages As RadTreeView
        Protected WithEvents RadSplitBar1 As RadSplitBar
        Protected WithEvents RadPaneRight As RadPane
        Protected WithEvents PanelPageTitle As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelOriginalPageTitle As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOriginalPageTitleDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTranslatedTitle As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTranslatedTitle As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonAutoTranslatePageTitle As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PanelPageIcon As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelOriginalIconText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOriginalIconTextDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTranslatedIconText As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTranslatedIconText As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelOriginalIconDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOriginalIconDescriptionDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTranslatedIconDescription As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTranslatedIconDescription As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonAutoTranslateIcon As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PageViewCategories As RadPageView
        Protected WithEvents RadSplitter2 As RadSplitter
        Protected WithEvents RadPane1 As RadPane
        Protected WithEvents TreeViewCategories As RadTreeView
        Protected WithEvents RadSplitBar2 As RadSplitBar
        Protected WithEvents RadPane2 As RadPane
        Protected WithEvents PanelCategory As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelOriginalCategory As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOriginalCategoryDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTranslatedCategory As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTranslatedCategory As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonAutoTranslateCategory As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents PageViewGridColumns As RadPageView
        Protected WithEvents RadSplitter3 As RadSplitter
        Protected WithEvents RadPane3 As RadPane
        Protected WithEvents TreeViewGridColumns As RadTreeView
        Protected WithEvents RadSplitBar3 As RadSplitBar
        Protected WithEvents RadPane4 As RadPane
        Protected WithEvents PanelColumn As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents LabelOriginalColumn As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelOriginalColumnDisplay As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelTranslatedColumn As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTranslatedColumn As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LinkButtonAutoTranslateColumn As TCAdmin.SDK.Web.UI.LinkButton

        Private _language As Language
        ''' <summary>The original texts by the values of the trees' nodes.</summary>
        Private ReadOnly _originals As New Dictionary(Of String, String)()

        ''' <summary>The node clicked in each tree (its value), by the tree's ID.</summary>
        Private Property Selected(tree As RadTreeView) As String
            Get
                Return CStr(Me.ViewState("Selected" & tree.ID))
            End Get
            Set(value As String)
                Me.ViewState("Selected" & tree.ID) = value
            End Set
        End Property

        ''' <summary>Fills the trees (before the posted click is read).</summary>
        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            _language = Translations.GetLanguageToTranslate(Me.Request.QueryString("langid"))
            If _language Is Nothing Then Return
            For Each moduleRow As DataRow In PagePermissions.GetModules().Rows
                Dim moduleId As String = CStr(moduleRow("module_id"))
                Dim moduleNode As New RadTreeNode(CStr(moduleRow("display_name")), moduleId)
                For Each page As DataRow In PagePermissions.GetPermissions(moduleId).Rows
                    Dim key As String = Translations.PageKey(moduleId, CInt(page("permission_id")), String.Empty)
                    moduleNode.Nodes.Add(New RadTreeNode(CStr(page("display_name")), key))
                    _originals(key) = CStr(page("display_name"))
                Next
                Me.TreeViewPages.Nodes.Add(moduleNode)
                Me.TreeViewCategories.Nodes.Add(New RadTreeNode(moduleNode.Text, Translations.CategoryKey(moduleId)))
                _originals(Translations.CategoryKey(moduleId)) = moduleNode.Text
            Next
            For Each stored As Type In GetStoredClasses()
                Dim classNode As New RadTreeNode(stored.Name, stored.FullName)
                For Each column As GridColumnInfo In DirectCast(Activator.CreateInstance(stored), ObjectBase).GetGridColumns()
                    Dim key As String = Translations.ColumnKey(stored.FullName, column.Name)
                    classNode.Nodes.Add(New RadTreeNode(column.HeaderText, key))
                    _originals(key) = column.HeaderText
                Next
                Me.TreeViewGridColumns.Nodes.Add(classNode)
            Next
        End Sub

        ''' <summary>The classes of the object store that a grid can list.</summary>
        Private Shared Function GetStoredClasses() As List(Of Type)
            Return AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic AndAlso a.GetName().Name.StartsWith("TCAdmin")).
                SelectMany(Function(a) a.GetExportedTypes()).
                Where(Function(t) t.IsClass AndAlso Not t.IsAbstract AndAlso GetType(ObjectBase).IsAssignableFrom(t) AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing).
                OrderBy(Function(t) t.Name).ToList()
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Global.Web.Base.Languages1.ShowTranslatedLanguage(_language, Me.PanelContainer, Me.LabelSelectedLanguageDisplay, Me.TabToolBar1)
        End Sub

        ''' <summary>A page node (not a module's) shows the page's title and icon texts.</summary>
        Private Sub TreeViewPages_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles TreeViewPages.NodeClick
            If Not _originals.ContainsKey(e.Node.Value) Then Return
            Me.Selected(Me.TreeViewPages) = e.Node.Value
            Me.TextBoxTranslatedTitle.Text = Translation.GetText(_language.Id, e.Node.Value & "Title", String.Empty)
            Me.TextBoxTranslatedIconText.Text = Translation.GetText(_language.Id, e.Node.Value & "IconText", String.Empty)
            Me.TextBoxTranslatedIconDescription.Text = Translation.GetText(_language.Id, e.Node.Value & "IconDescription", String.Empty)
        End Sub

        Private Sub TreeViewCategories_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles TreeViewCategories.NodeClick
            Me.Selected(Me.TreeViewCategories) = e.Node.Value
            Me.TextBoxTranslatedCategory.Text = Translation.GetText(_language.Id, e.Node.Value, String.Empty)
            Me.RadTabStripLanguageDetails.SelectedIndex = 1
            Me.RadMultiPagePages.SelectedIndex = 1
        End Sub

        ''' <summary>A column node (not a class's) shows the column's header.</summary>
        Private Sub TreeViewGridColumns_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles TreeViewGridColumns.NodeClick
            If Not _originals.ContainsKey(e.Node.Value) Then Return
            Me.Selected(Me.TreeViewGridColumns) = e.Node.Value
            Me.TextBoxTranslatedColumn.Text = Translation.GetText(_language.Id, e.Node.Value, String.Empty)
            Me.RadTabStripLanguageDetails.SelectedIndex = 2
            Me.RadMultiPagePages.SelectedIndex = 2
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse _language Is Nothing Then Return
            Dim page As String = Me.Selected(Me.TreeViewPages), category As String = Me.Selected(Me.TreeViewCategories), column As String = Me.Selected(Me.TreeViewGridColumns)
            If page Is Nothing AndAlso category Is Nothing AndAlso column Is Nothing Then
                Me.TabToolBar1.ShowError("Select a page, category or column to translate.")
                Return
            End If
            If page IsNot Nothing Then
                Translation.SetText(_language.Id, page & "Title", Me.TextBoxTranslatedTitle.Text.Trim())
                Translation.SetText(_language.Id, page & "IconText", Me.TextBoxTranslatedIconText.Text.Trim())
                Translation.SetText(_language.Id, page & "IconDescription", Me.TextBoxTranslatedIconDescription.Text.Trim())
            End If
            If category IsNot Nothing Then Translation.SetText(_language.Id, category, Me.TextBoxTranslatedCategory.Text.Trim())
            If column IsNot Nothing Then Translation.SetText(_language.Id, column, Me.TextBoxTranslatedColumn.Text.Trim())
            Me.TabToolBar1.ShowInformation("The translations have been saved.")
        End Sub

        ''' <summary>Shows the originals of the nodes clicked.</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim page As String = Me.Selected(Me.TreeViewPages), category As String = Me.Selected(Me.TreeViewCategories), column As String = Me.Selected(Me.TreeViewGridColumns)
            Me.PanelPageTitle.Visible = page IsNot Nothing
            Me.PanelPageIcon.Visible = page IsNot Nothing
            Me.PanelCategory.Visible = category IsNot Nothing
            Me.PanelColumn.Visible = column IsNot Nothing
            If page IsNot Nothing Then
                Me.LabelOriginalPageTitleDisplay.Text = _originals(page)
                Me.LabelOriginalIconTextDisplay.Text = _originals(page)
            End If
            If category IsNot Nothing Then Me.LabelOriginalCategoryDisplay.Text = _originals(category)
            If column IsNot Nothing Then Me.LabelOriginalColumnDisplay.Text = _originals(column)
        End Sub
    End Class
End Namespace
