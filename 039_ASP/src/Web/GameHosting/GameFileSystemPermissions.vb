Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/GameFileSystemPermissions.aspx: the file system
    ''' permissions of the game of ?gameid=, in the GameFileSystemPermissions1 form.
    ''' </summary>
    Public Class GameFileSystemPermissions
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents GameFileSystemPermissions1 As Global.Web.GameHosting.GameFileSystemPermissions1
    End Class
End Namespace
