Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the virtual servers list (~/Interface/Base/UserControls/VirtualServers.ascx): a
    ''' row goes to the virtual server's edit page. A new virtual server is made on a server: the
    ''' panel under the grid picks the server, and [ New ] goes to the create page for it.
    ''' </summary>
    Public Class VirtualServers
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridVirtualServers As Global.Web.Base.Grid
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Servers As Global.Web.Base.ServerSelection
        Protected WithEvents LinkButtonNew As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PanelNewVirtualServer As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.GridVirtualServers.OnRowClickUrl = "~/Interface/Base/EditVirtualServer.aspx?virtualserverid={0}"
            ' Cancel hid the panel by a browser-side script that the stand-in pages lack: the panel stays drawn.
            Me.HyperLinkCancel.Visible = False
        End Sub

        Private Sub LinkButtonNew_Click(sender As Object, e As EventArgs) Handles LinkButtonNew.Click
            If String.IsNullOrEmpty(Me.Servers.SelectedValue) Then Return
            Me.Response.Redirect("~/Interface/Base/CreateVirtualServer.aspx?serverid=" & Me.Servers.SelectedValue, True)
        End Sub
    End Class
End Namespace
