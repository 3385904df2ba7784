Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the company information control (~/Interface/Base/UserControls/CompanyInfo.ascx):
    ''' shows the company's name, e-mail, website, logo, the control panel's address and the e-mail
    ''' signature (HTML and plain text) of the system settings; the tool bar's Save keeps them.
    ''' </summary>
    Public Class CompanyInfo1
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel
        Protected WithEvents RadTabStripCompanyInfo As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabCompanyInfo As Telerik.Web.UI.RadTab
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents RadMultiPageCompanyInfo As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PageViewCompanyInfo As Telerik.Web.UI.RadPageView
        Protected WithEvents LabelCompanyName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCompanyName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCompanyEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCompanyEmail As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorCompanyEmailValid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelCompanyUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCompanyUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorCompanyUrl As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelCompanyLogo As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCompanyLogo As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorCompanyLogo As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelControlPanelUrl As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxControlPanelUrl As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorControlPanelUrl As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents RegularExpressionValidatorControlPanelUrl As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelSignature As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RadPanelBarSignature As Telerik.Web.UI.RadPanelBar

        ''' <summary>The HTML signature's editor and the plain one's text box, in the panel bar's item templates.</summary>
        Private ReadOnly Property RadEditorSignature As Telerik.Web.UI.RadEditor
            Get
                Return CType(Me.FindControl("RadEditorSignature"), Telerik.Web.UI.RadEditor)
            End Get
        End Property

        Private ReadOnly Property TextBoxSignature As TCAdmin.SDK.Web.UI.TextBox
            Get
                Return CType(Me.FindControl("TextBoxSignature"), TCAdmin.SDK.Web.UI.TextBox)
            End Get
        End Property

        ''' <summary>The settings the form edits, by name, with their text boxes.</summary>
        Private Function Fields() As Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox)
            Return New Dictionary(Of String, TCAdmin.SDK.Web.UI.TextBox) From {
                {"CompanyName", Me.TextBoxCompanyName}, {"CompanyEmail", Me.TextBoxCompanyEmail}, {"CompanyUrl", Me.TextBoxCompanyUrl},
                {"CompanyLogo", Me.TextBoxCompanyLogo}, {"ControlPanelUrl", Me.TextBoxControlPanelUrl}, {"EmailSignatureText", Me.TextBoxSignature}}
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            If Me.IsPostBack Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            For Each field As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Fields()
                field.Value.Text = settings(field.Key)
            Next
            Me.RadEditorSignature.Content = settings("EmailSignatureHtml")
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Me.Page.Validate("CompanyInfo")
            If Not Me.Page.IsValid Then Return
            Dim settings As SystemSettings = SystemSettings.GetSettings()
            For Each field As KeyValuePair(Of String, TCAdmin.SDK.Web.UI.TextBox) In Fields()
                settings(field.Key) = field.Value.Text.Trim()
            Next
            settings("EmailSignatureHtml") = Me.RadEditorSignature.Content
            settings.Save()
            Me.TabToolBar1.ShowInformation("The company information has been saved.")
        End Sub
    End Class
End Namespace
