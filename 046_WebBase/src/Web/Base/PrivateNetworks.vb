''' <summary>
''' Code-behind of ~/Interface/Base/PrivateNetworks.aspx: the private networks, in the PrivateNetworks1 list.
''' </summary>
Public Class PrivateNetworks
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents PrivateNetworks1 As Global.Web.Base.PrivateNetworks1
End Class
