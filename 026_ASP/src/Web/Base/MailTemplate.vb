Namespace Web.Base
    ''' <summary>
    ''' Code-behind of the mail template form (~/Interface/Base/UserControls/MailTemplate.ascx): the
    ''' sender and recipient rows (which a host that chooses them itself hides), the variables the
    ''' template may hold, the subject and the HTML and plain text bodies.
    ''' </summary>
    Public Class MailTemplate
        Inherits TCAdmin.SDK.Web.UI.UserControl

        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock
        Protected WithEvents LabelTemplateTitle As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TRTitle As System.Web.UI.HtmlControls.HtmlTableRow
        Protected WithEvents LabelFromName As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFromName As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelFromEmail As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxFromEmail As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RegularExpressionValidatorFromEmailValid As TCAdmin.SDK.Web.UI.RegularExpressionValidator
        Protected WithEvents LabelToEmails As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxToEmails As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelToRoles As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RolesTo As Global.Web.Base.Roles2
        Protected WithEvents CheckBoxToRolesDontSave As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelCcEmails As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxCcEmails As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelCcRoles As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RolesCc As Global.Web.Base.Roles2
        Protected WithEvents CheckBoxCcRolesDontSave As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents LabelBccEmails As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxBccEmails As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents LabelBccRoles As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents RolesBcc As Global.Web.Base.Roles2
        Protected WithEvents CheckBoxBccRolesDontSave As TCAdmin.SDK.Web.UI.CheckBox
        Protected WithEvents PlaceHolderMessageTo As TCAdmin.SDK.Web.UI.PlaceHolder
        Protected WithEvents LabelInsertVariable As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents Variables1 As Global.Web.Base.Variables
        Protected WithEvents HyperLinkInsertTemplate As TCAdmin.SDK.Web.UI.HyperLink
        Protected WithEvents LabelSubject As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents TextBoxSubject As TCAdmin.SDK.Web.UI.TextBox
        Protected WithEvents RequiredFieldValidatorSubject As TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Protected WithEvents LabelBody As TCAdmin.SDK.Web.UI.Label
        Protected WithEvents HiddenFieldCurrentLanguage As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents RadPanelBarBodyTemplate As Telerik.Web.UI.RadPanelBar

        ''' <summary>The title over the template; the title row shows when there is one.</summary>
        Public Property TemplateTitle As String
            Get
                Return Me.LabelTemplateTitle.Text
            End Get
            Set(value As String)
                Me.LabelTemplateTitle.Text = value
                Me.TRTitle.Visible = Not String.IsNullOrEmpty(value)
            End Set
        End Property

        ''' <summary>Whether the sender and recipient rows show.</summary>
        Public Property ShowMessageTo As Boolean
            Get
                Return Me.PlaceHolderMessageTo.Visible
            End Get
            Set(value As Boolean)
                Me.PlaceHolderMessageTo.Visible = value
            End Set
        End Property

        Public ReadOnly Property Subject As String
            Get
                Return Me.TextBoxSubject.Text
            End Get
        End Property

        Public ReadOnly Property HtmlBody As String
            Get
                Return CType(Me.FindControl("RadEditorHtmlBody"), Telerik.Web.UI.RadEditor).Content
            End Get
        End Property

        Public ReadOnly Property TextBody As String
            Get
                Return CType(Me.FindControl("TextBoxTextBody"), TCAdmin.SDK.Web.UI.TextBox).Text
            End Get
        End Property

        ''' <summary>
        ''' The role pickers of the recipient rows are hidden: the stand-in role picker always has a
        ''' role chosen and can't be left empty, so it could not say "no role".
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            For Each control As System.Web.UI.Control In New System.Web.UI.Control() {Me.LabelToRoles, Me.RolesTo, Me.CheckBoxToRolesDontSave,
                    Me.LabelCcRoles, Me.RolesCc, Me.CheckBoxCcRolesDontSave, Me.LabelBccRoles, Me.RolesBcc, Me.CheckBoxBccRolesDontSave}
                control.Visible = False
            Next
        End Sub

        ''' <summary>Shows the stored template's sender, other recipients, subject and bodies.</summary>
        Public Sub LoadTemplate(template As TCAdmin.SDK.Objects.CustomMailTemplate)
            Me.TextBoxFromName.Text = template.FromName
            Me.TextBoxFromEmail.Text = template.FromEmail
            Me.TextBoxToEmails.Text = template.ToEmails
            Me.TextBoxCcEmails.Text = template.CcEmails
            Me.TextBoxBccEmails.Text = template.BccEmails
            Me.TextBoxSubject.Text = template.Subject
            CType(Me.FindControl("RadEditorHtmlBody"), Telerik.Web.UI.RadEditor).Content = template.HtmlBody
            CType(Me.FindControl("TextBoxTextBody"), TCAdmin.SDK.Web.UI.TextBox).Text = template.TextBody
        End Sub

        ''' <summary>Puts what was entered into the template; the page saves it.</summary>
        Public Sub SaveTemplate(template As TCAdmin.SDK.Objects.CustomMailTemplate)
            template.FromName = Me.TextBoxFromName.Text.Trim()
            template.FromEmail = Me.TextBoxFromEmail.Text.Trim()
            template.ToEmails = Me.TextBoxToEmails.Text.Trim()
            template.CcEmails = Me.TextBoxCcEmails.Text.Trim()
            template.BccEmails = Me.TextBoxBccEmails.Text.Trim()
            template.Subject = Me.Subject.Trim()
            template.HtmlBody = Me.HtmlBody
            template.TextBody = Me.TextBody
        End Sub

        ''' <summary>The variables the template may hold, as they are written in it.</summary>
        Public Sub SetVariables(variables As IEnumerable(Of String))
            Me.Variables1.SetVariables(variables)
        End Sub
    End Class
End Namespace
