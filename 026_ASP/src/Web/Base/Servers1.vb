Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the servers list (~/Interface/Base/UserControls/Servers.ascx): its markup sets
    ''' the grid up (New goes to the create page, a row to the server's edit page).
    ''' </summary>
    Public Class Servers1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridServers As Global.Web.Base.Grid
    End Class
End Namespace
