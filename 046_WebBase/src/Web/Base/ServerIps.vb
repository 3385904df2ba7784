''' <summary>
''' Code-behind of ~/Interface/Base/ServerIps.aspx: the ServerIps1 list (declared in
''' serverips.aspx.designer.vb) of the IPs of the server of ?serverid=.
''' </summary>
Partial Public Class ServerIps
    Inherits TCAdmin.SDK.Web.UI.Page
End Class
