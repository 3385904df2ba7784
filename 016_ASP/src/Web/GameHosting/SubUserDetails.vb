Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the game hosting module's sub user settings
    ''' (~/Interface/GameHosting/UserControls/SubUserDetails.ascx): the service a sub user may reach and what
    ''' it may do there. No page of the files loads a module's sub user control: it holds its fields only.
    ''' </summary>
    Public Class SubUserDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents LabelService As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListService As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents GamePermissions1 As Global.Web.GameHosting.GamePermissions
        Protected WithEvents TRGamePermissions As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelPermission As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelUserAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents LabelGeneralAccess As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxGeneralAccessUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelStartStop As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxStartStopUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelTeamSpeakBrowser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents CheckBoxTeamSpeakBrowserUserAccess As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PermissionsTable As System.Web.UI.HtmlControls.HtmlTable
        Protected WithEvents TRTeamSpeakPermissions As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    End Class
End Namespace
