Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch update tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchUpdate.ascx): installs a game update on game
    ''' services.
    ''' </summary>
    Public Class ProcessBatchUpdate
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Label2Game As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Game As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Update As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Update As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Servers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox2Servers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents Label2Updates As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox2Updates As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents TRCurrentUpdate As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents CheckBoxTaskPerServer As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRTaskPerServer As System.Web.UI.HtmlControls.HtmlTableRow
    End Class
End Namespace
