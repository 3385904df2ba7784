''' <summary>
''' Code-behind of ~/Interface/Base/VirtualServers.aspx: the virtual servers, in the VirtualServers1 list.
''' </summary>
Public Class VirtualServers1
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents VirtualServers1 As Global.Web.Base.VirtualServers
End Class
