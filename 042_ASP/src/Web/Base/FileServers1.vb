Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the file servers list (~/Interface/Base/UserControls/FileServers.ascx): New goes
    ''' to the create page, a row to the file server's edit page.
    ''' </summary>
    Public Class FileServers1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridFileServers As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.GridFileServers.AddNewUrl = "~/Interface/Base/CreateFileServer.aspx"
            Me.GridFileServers.OnRowClickUrl = "~/Interface/Base/EditFileServer.aspx?fileserverid={0}"
        End Sub
    End Class
End Namespace
