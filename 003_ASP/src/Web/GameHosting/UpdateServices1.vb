Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/UserControls/UpdateServices.ascx, whose markup draws
    ''' nothing. Its work (updating the services) is not in the build yet.
    ''' </summary>
    Public Class UpdateServices1
        Inherits TCAdmin.SDK.Web.UI.UserControl
    End Class
End Namespace
