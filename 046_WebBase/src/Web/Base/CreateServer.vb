''' <summary>
''' Code-behind of ~/Interface/Base/CreateServer.aspx: the ServerDetails1 form makes a new server.
''' </summary>
Public Class CreateServer
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents ServerDetails1 As Global.Web.Base.ServerDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.ServerDetails1.NewMode = True
    End Sub
End Class
