Imports TCAdmin.FtpServer.ModuleApi

Namespace Web.TCAdminFtp
    ''' <summary>
    ''' Code-behind of a user's FTP details (~/Interface/TCAdminFtp/UserControls/UserDetails.ascx): the
    ''' custom virtual directories of the user of ?userid= (else the signed-in user), edited in the
    ''' virtual directory editor and kept in the user's FTP account (the FTP server stand-in) when the
    ''' editor saves or deletes one, and by Save. A user the signed-in user may not manage gets no form.
    ''' </summary>
    Public Class UserDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabCustomVirtualDirectories As Telerik.Web.UI.RadTab
        Protected WithEvents TabFtpSettings As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripFileSystemPermissions As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents VirtualFileSystem1 As Global.Web.Base.VirtualFileSystem
        Protected WithEvents PageViewCustomVirtualDirectories As Telerik.Web.UI.RadPageView
        Protected WithEvents PageViewFtpSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageFileSystemPermissions As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private _user As TCAdmin.SDK.Objects.User

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            ' The FTP settings tab is hidden, and so is its page.
            Me.PageViewFtpSettings.Visible = Me.TabFtpSettings.Visible
            _user = Global.Web.Base.UserSelection.GetSelectedUser()
            Me.PanelContainer.Visible = _user IsNot Nothing
            If _user IsNot Nothing AndAlso Not Me.IsPostBack Then Me.VirtualFileSystem1.Directories = FtpAccount.GetByUserId(_user.Id).VirtualDirectories
        End Sub

        Private Sub SaveAccount() Handles VirtualFileSystem1.Changed
            If _user Is Nothing Then Return
            Dim account As FtpAccount = FtpAccount.GetByUserId(_user.Id)
            account.VirtualDirectories = Me.VirtualFileSystem1.Directories
            account.Save()
            Me.TabToolBar1.ShowInformation("The FTP account has been saved.")
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value = "save" Then SaveAccount()
        End Sub
    End Class
End Namespace
