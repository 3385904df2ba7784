''' <summary>
''' Code-behind of ~/Interface/Base/FileServers.aspx: the file servers, in the FileServers1 list.
''' </summary>
Public Class FileServers
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents FileServers1 As Global.Web.Base.FileServers1
End Class
