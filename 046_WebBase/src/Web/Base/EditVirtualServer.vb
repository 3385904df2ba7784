''' <summary>
''' Code-behind of ~/Interface/Base/EditVirtualServer.aspx: the VirtualServerDetails1 form edits the virtual server of ?virtualserverid=.
''' </summary>
Public Class EditVirtualServer
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents VirtualServerDetails1 As Global.Web.Base.VirtualServerDetails
End Class
