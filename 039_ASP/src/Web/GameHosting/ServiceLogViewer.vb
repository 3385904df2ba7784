Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/ServiceLogViewer.aspx: the ServiceLogViewer1 control lists the log files of the service of ?serviceid=.
    ''' </summary>
    Public Class ServiceLogViewer
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceLogViewer1 As Global.Web.GameHosting.ServiceLogViewer1
    End Class
End Namespace
