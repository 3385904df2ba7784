Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/InstallMod.aspx: the InstallMod1 control holds the settings a mod is installed with on the service of ?serviceid=.
    ''' </summary>
    Public Class InstallMod
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents InstallMod1 As Global.Web.GameHosting.InstallMod1
    End Class
End Namespace
