''' <summary>
''' Code-behind of ~/Interface/Base/CreateVirtualServer.aspx: the VirtualServerDetails1 form makes a new virtual server on the server of ?serverid=.
''' </summary>
Public Class CreateVirtualServer
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents VirtualServerDetails1 As Global.Web.Base.VirtualServerDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.VirtualServerDetails1.NewMode = True
    End Sub
End Class
