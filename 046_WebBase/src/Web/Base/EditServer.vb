''' <summary>
''' Code-behind of ~/Interface/Base/EditServer.aspx: the ServerDetails1 form edits the server of ?serverid=.
''' </summary>
Public Class EditServer
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ServerDetails1 As Global.Web.Base.ServerDetails
End Class
