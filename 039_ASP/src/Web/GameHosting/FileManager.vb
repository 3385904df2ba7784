Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/FileManager.aspx: the FileManager1 control shows the files of the service of ?serviceid=.
    ''' </summary>
    Public Class FileManager
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents FileManager1 As Global.Web.Base.FileManager
    End Class
End Namespace
