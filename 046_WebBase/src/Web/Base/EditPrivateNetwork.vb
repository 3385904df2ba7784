''' <summary>
''' Code-behind of ~/Interface/Base/EditPrivateNetwork.aspx: the PrivateNetworks1 form edits the private network of ?privatenetworkid=.
''' </summary>
Public Class EditPrivateNetwork
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents PrivateNetworks1 As Global.Web.Base.PrivateNetworkDetails
End Class
