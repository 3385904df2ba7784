Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the file manager (~/Interface/Base/UserControls/FileManager/FileManager.ascx):
    ''' a folder tree (FolderBrowser) beside the folder's contents (FolderContents), with the
    ''' actions on a file (edit, rename, download, extract, favorites) and the text editor. The files
    ''' are a game service's, in its folder on its server, which the monitor reaches (not here yet):
    ''' the tree and the list stay empty and the actions do nothing.
    ''' </summary>
    Public Class FileManager
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManagerProxy1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter
        Protected WithEvents RadPaneLeft As Telerik.Web.UI.RadPane
        Protected WithEvents FolderBrowser As Telerik.Web.UI.RadTreeView
        Protected WithEvents RadSplitBar1 As Telerik.Web.UI.RadSplitBar
        Protected WithEvents RadPaneRight As Telerik.Web.UI.RadPane
        Protected WithEvents PanelContents As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents UnSelectableItems As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents HiddenFieldRename As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents FolderContents As TCAdmin.SDK.Web.UI.RadGrid
        Protected WithEvents TextBoxEditor As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The texts of the actions' tool tips and of the rename prompt.</summary>
        Protected ReadOnly Property ToolTip_Edit As String = "Edit"
        Protected ReadOnly Property ToolTip_Rename As String = "Rename"
        Protected ReadOnly Property ToolTip_Download As String = "Download"
        Protected ReadOnly Property ToolTip_Extract As String = "Extract"
        Protected ReadOnly Property ToolTip_Favorite As String = "Add to favorites"
        Protected ReadOnly Property ToolTip_RemoveFavorite As String = "Remove from favorites"
        Protected ReadOnly Property Message_Rename As String = "Enter the new name:"

        Protected Sub GridLinkButtonLoad(sender As Object, e As EventArgs)
        End Sub

        Protected Sub GridLinkButtonClick(sender As Object, e As EventArgs)
        End Sub

        Protected Sub GridImageButtonClick(sender As Object, e As System.Web.UI.ImageClickEventArgs)
        End Sub

        Protected Sub ImageButtonActionLoad(sender As Object, e As EventArgs)
        End Sub

        Protected Sub ImageButtonProcessAction(sender As Object, e As System.Web.UI.ImageClickEventArgs)
        End Sub

        Protected Sub LinkButtonClick(sender As Object, e As EventArgs)
        End Sub
    End Class
End Namespace
