Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Resources.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the map pack form (~/Interface/GameHosting/UserControls/GameMapDetails.ascx) on
    ''' the create and edit map pages: a map pack of the game of ?gameid= (?mpackid= to edit one). A
    ''' pack of one compressed file asks for the file and where it is extracted; a pack of files of some
    ''' extensions asks for the extensions, where they are copied and whether they are extracted.
    ''' </summary>
    Public Class GameMapDetails
        Inherits GameItemDetails(Of GameMapPack)

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabMapInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMapDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents LabelMapPackName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMapPackName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorMapPackName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelComments As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxComments As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMapPackType As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListType As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelCompressedFile As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCompressedFile As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRCompressedFile As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFileExtensions As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFileExtensions As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRFileExtensions As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelExtractPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxExtractPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRExtractPath As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelCopyPath As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCopyPath As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRCopyPath As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxExtractFiles As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRExtractFiles As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PanelInfoContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewMapInformation As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageMapDetails As Telerik.Web.UI.RadMultiPage

        Protected Overrides ReadOnly Property ItemIdParameter As String = "mpackid"
        Protected Overrides ReadOnly Property ListPage As String = "~/Interface/GameHosting/GameMaps.aspx"
        Protected Overrides ReadOnly Property ValidationGroup As String = "Map"

        Protected Overrides Sub ShowItem(item As GameMapPack)
            Me.TextBoxMapPackName.Text = item.Name
            Me.TextBoxComments.Text = item.Comments
            SelectValue(Me.DropDownListType, CInt(item.MapPackType))
            Me.TextBoxCompressedFile.Text = item.CompressedFile
            Me.TextBoxFileExtensions.Text = item.FileExtensions
            Me.TextBoxExtractPath.Text = item.ExtractPath
            Me.TextBoxCopyPath.Text = item.CopyPath
            Me.CheckBoxExtractFiles.Checked = item.ExtractFiles
        End Sub

        Protected Overrides Sub TakeItem(item As GameMapPack)
            item.Name = Me.TextBoxMapPackName.Text.Trim()
            item.Comments = Me.TextBoxComments.Text
            item.MapPackType = CType(CInt(Me.DropDownListType.SelectedValue), MapPackType)
            item.CompressedFile = Me.TextBoxCompressedFile.Text
            item.FileExtensions = Me.TextBoxFileExtensions.Text
            item.ExtractPath = Me.TextBoxExtractPath.Text
            item.CopyPath = Me.TextBoxCopyPath.Text
            item.ExtractFiles = Me.CheckBoxExtractFiles.Checked
        End Sub

        ''' <summary>Shows the rows of the chosen type (the list posts back when it changes).</summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Dim compressed As Boolean = Me.DropDownListType.SelectedValue = CInt(MapPackType.CompressedFile).ToString()
            Me.TRCompressedFile.Visible = compressed
            Me.TRExtractPath.Visible = compressed
            Me.TRFileExtensions.Visible = Not compressed
            Me.TRCopyPath.Visible = Not compressed
            Me.TRExtractFiles.Visible = Not compressed
        End Sub
    End Class
End Namespace
