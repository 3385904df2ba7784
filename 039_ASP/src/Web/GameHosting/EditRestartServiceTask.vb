Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditRestartServiceTask.aspx: the RestartServiceTaskDetails1 form edits the restart task of ?rtaskid=.
    ''' </summary>
    Public Class EditRestartServiceTask
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents RestartServiceTaskDetails1 As Global.Web.GameHosting.RestartServiceTaskDetails
    End Class
End Namespace
