Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of a service's restart task form (~/Interface/GameHosting/UserControls/RestartServiceTaskDetails.ascx):
    ''' its fields. Creating and editing the task (job J15) is not in the build yet.
    ''' </summary>
    Public Class RestartServiceTaskDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabGeneralSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabAdvanced As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripTaskSettings As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Web.Base.TabToolBar
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents Trigger1 As Web.TaskScheduler.Trigger
        Protected WithEvents RecordInformation1 As Web.Base.RecordInformation
        Protected WithEvents PageViewTaskSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelAction As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListAction As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelCommandLine As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListCommandLines As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelPlayersConnected As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadioButtonForceRestart As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonWaitEmpty As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents RadioButtonSkipRestart As TCAdmin.SDK.Web.UI.RadioButton
        Protected WithEvents TRPlayersConnected As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents PageViewAdvanced As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageTaskSettings As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
    End Class
End Namespace
