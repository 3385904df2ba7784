''' <summary>
''' Code-behind of ~/Interface/Base/EditFileServer.aspx: the FileServerDetails1 form edits the file server of ?fileserverid=.
''' </summary>
Public Class EditFileServer
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents FileServerDetails1 As Global.Web.Base.FileServerDetails
End Class
