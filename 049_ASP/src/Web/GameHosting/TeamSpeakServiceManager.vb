Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice services grid's manager column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/TeamSpeakServiceManager.ascx): start,
    ''' restart and stop the row's voice service (CommandArgument "id|port"), and a link to its home.
    ''' </summary>
    Public Class TeamSpeakServiceManager
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents ImageStart As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image1 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelRestart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonRestart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents Image2 As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStop As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStop As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents ImageManage As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelManage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkManage As TCAdmin.SDK.Web.UI.HyperLink

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Me.HyperLinkManage.NavigateUrl = String.Format("~/Interface/GameHosting/TeamSpeakServiceHome.aspx?tsid={0}&port={1}", Me.Eval("TeamSpeakId"), Me.Eval("Port"))
        End Sub

        Protected Sub LinkButtonClick(sender As Object, e As EventArgs)
            Dim button As TCAdmin.SDK.Web.UI.LinkButton = DirectCast(sender, TCAdmin.SDK.Web.UI.LinkButton)
            Execute(button.CommandName, FindService(button.CommandArgument))
            Me.Response.Redirect(Me.Request.RawUrl, True)
        End Sub
    End Class
End Namespace
