''' <summary>
''' Code-behind of the file picker (~/Interface/Base/FileBrowseDialog.aspx): the ServerFileSystemBrowser1 browser picks a file of a server.
''' </summary>
Public Class FileBrowseDialog
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ServerFileSystemBrowser1 As Global.Web.Base.ServerFileSystemBrowser
End Class
