Imports System.Web.UI
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of the settings of the recurring action "Sync Billing Info"
    ''' (~/Interface/GameHosting/UserControls/ProcessSyncBillingInfo.ascx): the billing software, the
    ''' reseller package given to the users it brings, its MySQL database and, for other software, the
    ''' SQL that reads it (whose row shows only then).
    ''' </summary>
    Public Class ProcessSyncBillingInfo
        Inherits Global.Web.Base.ActionSettings

        Protected WithEvents LabelBillingSoftware As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListBillingSoftware As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelResellerPackage As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListResellerPackage As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents LabelServer As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxServer As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelUser As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxUser As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelPassword As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxPassword As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelDatabase As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxDatabase As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCustomSql As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCustomSql As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents TRCustomSQL As System.Web.UI.HtmlControls.HtmlTableRow

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            If Me.DropDownListResellerPackage.Items.Count > 0 Then Return
            For Each package As Package In ObjectBase.GetList(Of Package)()
                Me.DropDownListResellerPackage.Items.Add(New System.Web.UI.WebControls.ListItem(package.Name, package.Id.ToString()))
            Next
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Me.TRCustomSQL.Visible = Me.DropDownListBillingSoftware.SelectedValue = "OTHER"
        End Sub

        Protected Overrides Function Fields() As Dictionary(Of String, Control)
            Return New Dictionary(Of String, Control) From {
                {"BillingSoftware", DropDownListBillingSoftware}, {"ResellerPackageId", DropDownListResellerPackage}, {"Server", TextBoxServer},
                {"User", TextBoxUser}, {"Password", TextBoxPassword}, {"Database", TextBoxDatabase}, {"CustomSql", TextBoxCustomSql}}
        End Function
    End Class
End Namespace
