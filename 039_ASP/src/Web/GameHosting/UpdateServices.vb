Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/UpdateServices.aspx: the UpdateServices1 control, in the dialog master.
    ''' </summary>
    Public Class UpdateServices
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents UpdateServices1 As Global.Web.GameHosting.UpdateServices1
    End Class
End Namespace
