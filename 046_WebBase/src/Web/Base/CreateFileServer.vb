''' <summary>
''' Code-behind of ~/Interface/Base/CreateFileServer.aspx: the FileServerDetails1 form makes a new file server.
''' </summary>
Public Class CreateFileServer
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents FileServerDetails1 As Global.Web.Base.FileServerDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.FileServerDetails1.NewMode = True
    End Sub
End Class
