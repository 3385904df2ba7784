Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the remote database connection settings (~/Interface/Base/UserControls/RemoteDbConnection.ascx):
    ''' shows the stored settings; Save keeps them. While remote connections are enabled, the server,
    ''' user, password and database are required.
    ''' </summary>
    Public Class RemoteDbConnection1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabRemoteDbInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripRemoteDbConnection As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As TabToolBar
        Protected WithEvents CheckBoxEnable As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServer As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CustomValidatorServer As System.Web.UI.WebControls.CustomValidator
        Protected WithEvents LabelUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CustomValidatorUser As System.Web.UI.WebControls.CustomValidator
        Protected WithEvents LabelPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CustomValidatorPassword As System.Web.UI.WebControls.CustomValidator
        Protected WithEvents LabelDatabase As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDatabase As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CustomValidatorDatabase As System.Web.UI.WebControls.CustomValidator
        Protected WithEvents LabelAdditionalParamenters As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxAdditionalParameters As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents PageViewRemoteDbConnection As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageRemoteDbConnection As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            If Me.IsPostBack Then Return
            Dim settings As RemoteDbConnectionSettings = RemoteDbConnectionSettings.GetSettings()
            Me.CheckBoxEnable.Checked = settings.Enabled
            Me.TextBoxServer.Text = settings.Server
            Me.TextBoxUser.Text = settings.User
            Me.TextBoxDatabase.Text = settings.Database
            Me.TextBoxAdditionalParameters.Text = settings.AdditionalParameters
        End Sub

        ''' <summary>A value is required while remote connections are enabled (as ValidateDbConnectionValue checks in the browser).</summary>
        Private Sub ValidateDbConnectionValue(source As Object, args As System.Web.UI.WebControls.ServerValidateEventArgs) Handles CustomValidatorServer.ServerValidate, CustomValidatorUser.ServerValidate, CustomValidatorPassword.ServerValidate, CustomValidatorDatabase.ServerValidate
            args.IsValid = Not Me.CheckBoxEnable.Checked OrElse args.Value.Trim().Length > 0
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Me.Page.Validate("DBConnection")
            If Not Me.Page.IsValid Then Return
            Dim settings As RemoteDbConnectionSettings = RemoteDbConnectionSettings.GetSettings()
            settings.Enabled = Me.CheckBoxEnable.Checked
            settings.Server = Me.TextBoxServer.Text.Trim()
            settings.User = Me.TextBoxUser.Text.Trim()
            If Me.TextBoxPassword.Text.Length > 0 Then settings.Password = Me.TextBoxPassword.Text
            settings.Database = Me.TextBoxDatabase.Text.Trim()
            settings.AdditionalParameters = Me.TextBoxAdditionalParameters.Text.Trim()
            settings.Save()
            Me.TabToolBar1.ShowInformation("The remote database connection settings have been saved.")
        End Sub
    End Class
End Namespace
