Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the private networks list (~/Interface/Base/UserControls/PrivateNetworks.ascx):
    ''' New goes to the create page, a row to the private network's edit page.
    ''' </summary>
    Public Class PrivateNetworks1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridPrivateNetworks As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.GridPrivateNetworks.AddNewUrl = "~/Interface/Base/CreatePrivateNetwork.aspx"
            Me.GridPrivateNetworks.OnRowClickUrl = "~/Interface/Base/EditPrivateNetwork.aspx?privatenetworkid={0}"
        End Sub
    End Class
End Namespace
