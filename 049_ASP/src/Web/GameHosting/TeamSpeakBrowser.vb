Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the voice services grid's browser column
    ''' (~/Interface/GameHosting/UserControls/Grid/GridColumns/TeamSpeakBrowser.ascx): a link to the
    ''' server browser of the row's voice service.
    ''' </summary>
    Public Class TeamSpeakBrowser
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents HyperLinkBrowser As TCAdmin.SDK.Web.UI.HyperLink

        Protected Overrides Sub OnDataBinding(e As EventArgs)
            MyBase.OnDataBinding(e)
            Me.HyperLinkBrowser.NavigateUrl = String.Format("~/Interface/GameHosting/TeamSpeakServerBrowser.aspx?tsid={0}&port={1}", Me.Eval("TeamSpeakId"), Me.Eval("Port"))
        End Sub
    End Class
End Namespace
