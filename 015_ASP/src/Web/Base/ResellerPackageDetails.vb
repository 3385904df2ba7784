Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the reseller package form (~/Interface/Base/UserControls/ResellerPackageDetails.ascx).
    ''' With NewPackageMode it creates a package; without it, it edits the package of ?packageid= and
    ''' can delete it. A disabled package is not given to users. The mail template list holds the
    ''' stored mail templates after a blank choice (none); the package keeps the one chosen. The modules'
    ''' tabs of the form show and keep their settings with the package (LoadSettings, SaveSettings).
    ''' </summary>
    Public Class ResellerPackageDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents TabPackageInfo As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripPackageDetails As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelMailTemplate As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents DropDownListMailTemplate As TCAdmin.SDK.Web.UI.DropDownList
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewPackageDetails As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPagePackageDetails As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        Private Const ListUrl As String = "~/Interface/Base/ResellerPackages.aspx"

        ''' <summary>Set by the create page (before Load): the form makes a new package.</summary>
        Public Property NewPackageMode As Boolean

        Private _package As Package

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not Me.NewPackageMode Then
                Dim id As Integer
                If Integer.TryParse(Me.Request.QueryString("packageid"), id) Then _package = ObjectBase.GetById(Of Package)(id)
                If _package Is Nothing Then
                    Me.PanelContainer.Visible = False
                    Return
                End If
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewPackageMode
            If Me.IsPostBack Then Return
            Me.DropDownListMailTemplate.DataTextField = "Name"
            Me.DropDownListMailTemplate.DataValueField = "UniqueKeyValue"
            Me.DropDownListMailTemplate.DataSource = ObjectBase.GetList(Of CustomMailTemplate)()
            Me.DropDownListMailTemplate.DataBind()
            Me.DropDownListMailTemplate.Items.Insert(0, New System.Web.UI.WebControls.ListItem(String.Empty, "0"))
            ' The modules' tabs are in other parts: late bound.
            Me.DynamicTabControls.ForEach(Sub(c) CObj(c).LoadSettings(If(_package, New Package())))
            If _package Is Nothing Then Return
            Me.TextBoxName.Text = _package.Name
            UserDetails.SelectValue(Me.DropDownListMailTemplate, _package.MailTemplateId.ToString())
            Me.CheckBoxEnabled.Checked = _package.Enabled
            Me.RecordInformation1.LoadRecordInformation(_package)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not Me.PanelContainer.Visible Then Return
            Select Case e.Item.Value
                Case "save"
                    Save()
                Case "delete"
                    If _package IsNot Nothing Then _package.Delete()
                    Me.Response.Redirect(ListUrl, True)
            End Select
        End Sub

        Private Sub Save()
            Me.Page.Validate("Package")
            If Not Me.Page.IsValid Then Return
            Dim package As Package = If(_package, New Package())
            package.Name = Me.TextBoxName.Text.Trim()
            package.MailTemplateId = CInt(Me.DropDownListMailTemplate.SelectedValue)
            package.Enabled = Me.CheckBoxEnabled.Checked
            Me.DynamicTabControls.ForEach(Sub(c) CObj(c).SaveSettings(package))
            Me.RecordInformation1.SaveRecordInformation(package)
            package.Save()
            If Me.NewPackageMode Then Me.Response.Redirect(ListUrl, True)
            Me.TabToolBar1.ShowInformation("The package has been saved.")
        End Sub
    End Class
End Namespace
