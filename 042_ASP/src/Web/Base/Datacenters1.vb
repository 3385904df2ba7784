Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the datacenters list (~/Interface/Base/UserControls/Datacenters.ascx): New goes
    ''' to the create page, a row to the datacenter's edit page.
    ''' </summary>
    Public Class Datacenters1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridDatacenters As Global.Web.Base.Grid

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.GridDatacenters.AddNewUrl = "~/Interface/Base/CreateDatacenter.aspx"
            Me.GridDatacenters.OnRowClickUrl = "~/Interface/Base/EditDatacenter.aspx?datacenterid={0}"
        End Sub
    End Class
End Namespace
