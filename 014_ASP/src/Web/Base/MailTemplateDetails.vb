Imports TCAdmin.SDK.Objects

Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the mail template form (~/Interface/Base/UserControls/MailTemplateDetails.ascx):
    ''' the template's name, whether it may be sent, and the mail itself (MailTemplate: sender, other
    ''' recipients, subject, bodies, which may hold the variables of the user it is sent to). With
    ''' NewTemplateMode it creates a template, filled from the template of ?basetemplateid= when one
    ''' is given; without it, it edits the template of ?templateid= and can delete it.
    ''' </summary>
    Public Class MailTemplateDetails
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Private Const ListUrl As String = "~/Interface/Base/MailTemplates.aspx"

        Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManagerProxy
        Protected WithEvents RadSpell1 As Telerik.Web.UI.RadSpell
        Protected WithEvents TabTemplate As Telerik.Web.UI.RadTab
        Protected WithEvents RadTabStripMailTemplate As Telerik.Web.UI.RadTabStrip
        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents LabelTemplateName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxTemplateName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorTemplateName As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents CheckBoxEnabled As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents MailTemplate As Global.Web.Base.MailTemplate
        Protected WithEvents RecordInformation1 As Global.Web.Base.RecordInformation
        Protected WithEvents PageViewTemplate As Telerik.Web.UI.RadPageView
        Protected WithEvents PageViewTemplate2 As Telerik.Web.UI.RadPageView
        Protected WithEvents RadMultiPageTemplate As Telerik.Web.UI.RadMultiPage
        Protected WithEvents PanelContainer As TCAdmin.SDK.Web.UI.Panel

        ''' <summary>Set by the create page (before Load): the form makes a new template.</summary>
        Public Property NewTemplateMode As Boolean

        Private _template As CustomMailTemplate

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.MailTemplate.SetVariables(CustomMailTemplate.UserVariables.Keys)
            Dim id As Integer
            Integer.TryParse(Me.Request.QueryString(If(Me.NewTemplateMode, "basetemplateid", "templateid")), id)
            _template = ObjectBase.GetById(Of CustomMailTemplate)(id)
            If _template Is Nothing AndAlso Not Me.NewTemplateMode Then
                Me.PanelContainer.Visible = False
                Return
            End If
            Me.TabToolBar1.ButtonDelete.Visible = Not Me.NewTemplateMode
            If Me.IsPostBack Then Return

            Dim template As CustomMailTemplate = If(_template, New CustomMailTemplate())
            Me.TextBoxTemplateName.Text = If(Me.NewTemplateMode, Nothing, template.Name)
            Me.CheckBoxEnabled.Checked = template.Enabled
            Me.MailTemplate.LoadTemplate(template)
            If Not Me.NewTemplateMode Then Me.RecordInformation1.LoadRecordInformation(template)
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If Not Me.PanelContainer.Visible Then Return
            Select Case e.Item.Value
                Case "save"
                    Save()
                Case "delete"
                    ' On the create page the template shown is only the one the new one is based on.
                    If Not Me.NewTemplateMode Then _template.Delete()
                    Me.Response.Redirect(ListUrl, True)
            End Select
        End Sub

        Private Sub Save()
            Me.Page.Validate("MailTemplate")
            If Not Me.Page.IsValid Then Return
            ' A new template based on another is a new object holding the other's values.
            Dim template As CustomMailTemplate = If(Me.NewTemplateMode, New CustomMailTemplate(), _template)
            template.Name = Me.TextBoxTemplateName.Text.Trim()
            template.Enabled = Me.CheckBoxEnabled.Checked
            Me.MailTemplate.SaveTemplate(template)
            Me.RecordInformation1.SaveRecordInformation(template)
            template.Save()
            If Me.NewTemplateMode Then Me.Response.Redirect(ListUrl, True)
            Me.TabToolBar1.ShowInformation("The mail template has been saved.")
        End Sub
    End Class
End Namespace
