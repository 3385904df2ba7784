''' <summary>
''' Code-behind of ~/Interface/Base/CreatePrivateNetwork.aspx: the PrivateNetworks1 form makes a new private network.
''' </summary>
Public Class CreatePrivateNetwork
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents PrivateNetworks1 As Global.Web.Base.PrivateNetworkDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.PrivateNetworks1.NewMode = True
    End Sub
End Class
