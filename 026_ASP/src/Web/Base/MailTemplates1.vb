Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the mail templates list (~/Interface/Base/UserControls/MailTemplates.ascx): the
    ''' templates in a grid (a row opens its template), and the new template panel: New makes a
    ''' template based on the one chosen (none: an empty one).
    ''' </summary>
    Public Class MailTemplates1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents GridMailTemplates As Global.Web.Base.Grid
        Protected WithEvents LabelBaseTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBaseTemplates As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LinkButtonNew As TCAdmin.SDK.Web.UI.LinkButton
        Protected WithEvents HyperLinkCancel As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents PanelNewMailTemplate As TCAdmin.SDK.Web.UI.Panel

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.GridMailTemplates.OnRowClickUrl = "~/Interface/Base/EditMailTemplate.aspx?templateid={0}"
            If Me.IsPostBack Then Return
            Me.DropDownListBaseTemplates.DataSource = ObjectBase.GetList(Of CustomMailTemplate)()
            Me.DropDownListBaseTemplates.DataBind()
            Me.DropDownListBaseTemplates.Items.Insert(0, New System.Web.UI.WebControls.ListItem(String.Empty, String.Empty))
        End Sub

        Private Sub LinkButtonNew_Click(sender As Object, e As EventArgs) Handles LinkButtonNew.Click
            Me.Response.Redirect("~/Interface/Base/CreateMailTemplate.aspx?basetemplateid=" & Me.DropDownListBaseTemplates.SelectedValue, True)
        End Sub
    End Class
End Namespace
