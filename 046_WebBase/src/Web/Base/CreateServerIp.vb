''' <summary>
''' Code-behind of ~/Interface/Base/CreateServerIp.aspx: the ServerIpDetails1 form adds an IP to the server of ?serverid=.
''' </summary>
Public Class CreateServerIp
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ServerIpDetails1 As Global.Web.Base.ServerIpDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.ServerIpDetails1.NewMode = True
    End Sub
End Class
