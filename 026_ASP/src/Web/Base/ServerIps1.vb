Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the server IPs list (~/Interface/Base/UserControls/ServerIps.ascx): the IPs of
    ''' the server of ?serverid=; a row leads to the IP's edit page (by server and address), New to the
    ''' create page of an IP of that server.
    ''' </summary>
    Public Class ServerIps1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridServerIps As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim serverId As Integer
            If Not Integer.TryParse(Me.Request.QueryString("serverid"), serverId) OrElse ObjectBase.GetById(Of Server)(serverId) Is Nothing Then serverId = -1
            Me.GridServerIps.Filter = Function(o) DirectCast(o, ServerIp).ServerId = serverId
            Me.GridServerIps.DataKeyNames = New String() {"ServerId", "IpAddress"}
            Me.GridServerIps.CanAddNew = serverId > 0
            Me.GridServerIps.AddNewUrl = "~/Interface/Base/CreateServerIp.aspx?serverid=$[serverid]"
        End Sub
    End Class
End Namespace
