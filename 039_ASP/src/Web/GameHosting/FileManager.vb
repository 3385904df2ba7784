Imports TCAdmin.GameHosting.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/FileManager.aspx: the FileManager1 control manages the
    ''' folder of the service of ?serviceid= on its server, as its game's file manager settings allow.
    ''' </summary>
    Public Class FileManager
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents FileManager1 As Global.Web.Base.FileManager

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Dim service As Service = Service.GetSelectedService()
            If service Is Nothing OrElse service.Server Is Nothing OrElse service.Game Is Nothing Then Return
            Me.FileManager1.ServerId = service.ServerId
            Me.FileManager1.RootDirectory = service.RootDirectory
            Me.FileManager1.Settings = service.Game.FileManagerSettings
        End Sub
    End Class
End Namespace
