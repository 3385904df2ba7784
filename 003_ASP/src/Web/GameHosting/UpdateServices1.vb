Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the update services dialog's control (~/Interface/GameHosting/UserControls/UpdateServices.ascx).
    ''' Its compiled class holds no control tree and its markup is not in the files: it draws nothing.
    ''' </summary>
    Public Class UpdateServices1
        Inherits TCAdmin.SDK.Web.UI.UserControl
    End Class
End Namespace
