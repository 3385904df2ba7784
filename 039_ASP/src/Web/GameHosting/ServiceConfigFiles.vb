Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceConfigFiles.aspx: the ServiceConfigFiles1 control lists the config files of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceConfigFiles
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceConfigFiles1 As Global.Web.GameHosting.ServiceConfigFiles1
    End Class
End Namespace
