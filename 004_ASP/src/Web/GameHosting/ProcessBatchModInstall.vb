Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the batch mod install tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessBatchModInstall.ascx): installs a game mod on game
    ''' services.
    ''' </summary>
    Public Class ProcessBatchModInstall
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Label2Game As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Game As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Mod As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList2Mod As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents Label2Servers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox2Servers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents CheckBoxTaskPerServer As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRTaskPerServer As System.Web.UI.HtmlControls.HtmlTableRow
    End Class
End Namespace
