Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the query tool page (~/Interface/GameHosting/GameQueryTool.aspx): the
    ''' ServiceQueryStatus1 control, in its query tool mode, queries the game server its user names.
    ''' </summary>
    Public Class GameQueryTool
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ServiceQueryStatus1 As Global.Web.GameHosting.ServiceQueryStatus1
    End Class
End Namespace
