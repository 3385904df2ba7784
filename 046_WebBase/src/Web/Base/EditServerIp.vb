''' <summary>
''' Code-behind of ~/Interface/Base/EditServerIp.aspx: the ServerIpDetails1 form edits the IP ?ipaddress= of the server of ?serverid=.
''' </summary>
Public Class EditServerIp
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ServerIpDetails1 As Global.Web.Base.ServerIpDetails
End Class
