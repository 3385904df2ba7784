Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the grid column control ServiceManager
    ''' (~/Interface/Base/UserControls/Grid/GridColumns/ServiceManager.ascx): Start, Restart and Stop
    ''' buttons for the row's service and a Manage link. Each button's command (its CommandName, with
    ''' the ServiceId as CommandArgument) goes up to the grid, which raises it as its ItemCommand for
    ''' the page to carry out; the services themselves come with the game hosting part.
    ''' </summary>
    Public Class ServiceManager
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LinkButtonStart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents ImageStart As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonRestart As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents ImageRestart As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelRestart As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LinkButtonStop As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents ImageStop As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelStop As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HyperLinkManage As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents ImageManage As TCAdmin.SDK.Web.UI.Image
        Protected WithEvents LabelManage As TCAdmin.SDK.Web.UI.Label

        ''' <summary>The click of Start, Restart or Stop; its command goes on up to the grid by itself.</summary>
        Protected Sub LinkButtonClick(sender As Object, e As EventArgs)
        End Sub
    End Class
End Namespace
