Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the tools control (~/Interface/Base/UserControls/Tools.ascx): its one tool
    ''' converts the panel's database to MySQL. Save copies what the object store holds into the
    ''' MySQL database named on the form (with the statistical data when asked), then sends the user
    ''' to the configuration utility, where the panel is set to use that database (LabelInformation).
    ''' </summary>
    Public Class Tools1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents TabTools As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripTools As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelTool As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListTool As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelMySqlServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlServer As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMySqlUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMySqlPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelMySqlDatabase As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxMySqlDatabase As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents CheckBoxLoadStats As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelInformation As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Label1 As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents PlaceHolder1 As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents PanelToolsContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents PageViewTools As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageTools As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.PlaceHolder1.Visible = Me.DropDownListTool.SelectedValue = "1"
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" OrElse Me.DropDownListTool.SelectedValue <> "1" Then Return
            Try
                TCAdmin.SDK.Database.MySqlDatabase.CopyStore(Me.TextBoxMySqlServer.Text.Trim(), Me.TextBoxMySqlUser.Text.Trim(), Me.TextBoxMySqlPassword.Text,
                                                            Me.TextBoxMySqlDatabase.Text.Trim(), Me.CheckBoxLoadStats.Checked)
            Catch ex As ApplicationException
                Me.TabToolBar1.ShowError(ex.Message)
                Return
            End Try
            Me.Response.Redirect("~/Interface/Configuration/Default.aspx", True)
        End Sub
    End Class
End Namespace
