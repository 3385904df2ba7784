''' <summary>
''' Code-behind of the folder picker (~/Interface/Base/FolderBrowseDialog.aspx): the ServerFileSystemBrowser1 browser picks a folder of a server.
''' </summary>
Public Class FolderBrowseDialog
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ServerFileSystemBrowser1 As Global.Web.Base.ServerFileSystemBrowser
End Class
