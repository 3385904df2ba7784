Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/EditServiceScriptTask.aspx: the ServiceScriptTaskDetails1 form edits the script task of ?rtaskid=.
    ''' </summary>
    Public Class EditServiceScriptTask
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceScriptTaskDetails1 As Global.Web.GameHosting.ServiceScriptTaskDetails
    End Class
End Namespace
