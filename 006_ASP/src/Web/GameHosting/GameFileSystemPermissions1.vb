Imports TCAdmin.GameHosting.SDK.Objects
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a game's file system permissions (~/Interface/GameHosting/UserControls/GameFileSystemPermissions.ascx):
    ''' the permissions that the users of the game of ?gameid= have on the files of their game servers,
    ''' in the VirtualFileSystem1 form (relative to a game server's root); each change it makes is kept.
    ''' </summary>
    Public Class GameFileSystemPermissions1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabFileSystemPermissions As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripFileSystemPermissions As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents VirtualFileSystem1 As Global.Web.Base.VirtualFileSystem
        Protected WithEvents PageViewFileSystemPermissions As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageFileSystemPermissions As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _fileSystem As GameFileSystem

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim gameId As Integer
            Integer.TryParse(Me.Request.QueryString("gameid"), gameId)
            If ObjectBase.GetById(Of Game)(gameId) Is Nothing Then
                Me.PanelContainer.Visible = False
                Return
            End If
            _fileSystem = GameFileSystem.GetGameFileSystem(gameId)
            ' The form's own tool bar saves; this one only goes back.
            Me.TabToolBar1.ButtonSave.Visible = False
            Me.TabToolBar1.ButtonDelete.Visible = False
            If Not Me.IsPostBack Then Me.VirtualFileSystem1.Directories = _fileSystem.Directories
        End Sub

        Private Sub VirtualFileSystem1_Changed(sender As Object, e As EventArgs) Handles VirtualFileSystem1.Changed
            If _fileSystem Is Nothing Then Return
            _fileSystem.Directories = Me.VirtualFileSystem1.Directories
            _fileSystem.Save()
            Me.TabToolBar1.ShowInformation("The file system permissions have been saved.")
        End Sub
    End Class
End Namespace
