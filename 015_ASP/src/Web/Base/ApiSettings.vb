Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the API settings control (~/Interface/Base/UserControls/ApiSettings.ascx):
    ''' whether the API is enabled and the role (one of the system's) given to users it creates
    ''' without one; the tool bar's Save keeps them in the system settings.
    ''' </summary>
    Public Class ApiSettings
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadTabStripApiSettings As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabApiSettings As Telerik.Web.UI.RadTab
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents RadMultiPageApiSettings As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PageViewApiSettings As Telerik.Web.UI.RadPageView
        Protected WithEvents CheckBoxEnableBillingApi As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelDefaultRole As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListRole As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            If Me.IsPostBack Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            Me.DropDownListRole.DataSource = Role.GetRoles(0)
            Me.DropDownListRole.DataBind()
            Me.CheckBoxEnableBillingApi.Checked = settings("ApiEnabled") <> "False"
            If Me.DropDownListRole.Items.FindByValue(If(settings("ApiDefaultRoleId"), String.Empty)) IsNot Nothing Then Me.DropDownListRole.SelectedValue = settings("ApiDefaultRoleId")
            Me.RecordInformation1.LoadRecordInformation(settings)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            settings("ApiEnabled") = Me.CheckBoxEnableBillingApi.Checked.ToString()
            settings("ApiDefaultRoleId") = Me.DropDownListRole.SelectedValue
            Me.RecordInformation1.SaveRecordInformation(settings)
            settings.Save()
            Me.TabToolBar1.ShowInformation("The API settings have been saved.")
        End Sub
    End Class
End Namespace
