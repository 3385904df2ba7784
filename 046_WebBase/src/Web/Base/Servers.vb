''' <summary>
''' Code-behind of ~/Interface/Base/Servers.aspx: the Servers1 list of the servers.
''' </summary>
Public Class Servers
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents Servers1 As Global.Web.Base.Servers1
End Class
