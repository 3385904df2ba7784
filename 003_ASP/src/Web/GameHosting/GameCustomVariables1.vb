Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the custom variables list (~/Interface/GameHosting/UserControls/GameCustomVariables.ascx):
    ''' the custom variables of the game of ?gameid=, and (read-only) the default variables every game server has.
    ''' </summary>
    Public Class GameCustomVariables1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabCustomVariables As Telerik.Web.UI.RadTab
        Protected WithEvents TabDefaultVariables As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripVariables As Telerik.Web.UI.RadTabStrip
        Protected WithEvents GridCustomVariables As Global.Web.Base.Grid
        Protected WithEvents PageViewCustomVariables As Telerik.Web.UI.RadPageView
        Protected WithEvents GridDefaultVariables As Global.Web.Base.Grid
        Protected WithEvents PageViewDefaultVariables As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageVariables As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            TCAdmin.SDK.Objects.DefaultVariable.GetDefaultVariables()
            ShowGameItems(Me.GridCustomVariables, "~/Interface/GameHosting/EditGameCustomVariable.aspx?gameid={0}&variableid={1}")
        End Sub
    End Class
End Namespace
