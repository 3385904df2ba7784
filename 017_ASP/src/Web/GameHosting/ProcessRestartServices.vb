Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the restart services tool of the game tools
    ''' (~/Interface/GameHosting/UserControls/ProcessRestartServices.ascx): restarts game services.
    ''' </summary>
    Public Class ProcessRestartServices
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents Label1Action As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownList1Action As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBox1OnlyIfEmpty As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents Label1Servers As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox1Servers As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents Label1Games As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents ListBox1Games As TCAdmin.SDK.Web.UI.ListBox
        Protected WithEvents CheckBoxTaskPerServer As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents TRTaskPerServer As System.Web.UI.HtmlControls.HtmlTableRow
    End Class
End Namespace
