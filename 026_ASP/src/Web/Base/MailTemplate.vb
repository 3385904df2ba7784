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

        ''' <summary>The variables the template may hold, as they are written in it.</summary>
        Public Sub SetVariables(variables As IEnumerable(Of String))
            Me.Variables1.SetVariables(variables)
        End Sub
    End Class
End Namespace
