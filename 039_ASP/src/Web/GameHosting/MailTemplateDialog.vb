Imports System.Web
Imports TCAdmin.SDK.Objects

Namespace Web.GameHosting
    ''' <summary>
    ''' Code-behind of ~/Interface/GameHosting/MailTemplateDialog.aspx: the dialog in which a page edits
    ''' a mail template that it keeps in a field of its own (?template= names the field). The dialog's
    ''' script copies the field's template into HiddenFieldTemplate and posts it, and the form shows it;
    ''' Save puts the edited template back in HiddenFieldTemplate, and the script hands it to the page's
    ''' field and closes the dialog. The template travels as a query string of its values (name=value,
    ''' URL-encoded, joined by &amp;). ?variables= lists the variables it may hold, separated by commas.
    ''' </summary>
    Public Class MailTemplateDialog
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents TabToolBar1 As Global.Web.Base.TabToolBar
        Protected WithEvents HiddenFieldTemplate As TCAdmin.SDK.Web.UI.HiddenField
        Protected WithEvents MailTemplate1 As Global.Web.Base.MailTemplate
        Protected WithEvents RadScriptBlock1 As Telerik.Web.UI.RadScriptBlock

        ''' <summary>The values of a template that travel with it.</summary>
        Private Shared ReadOnly TemplateValues As String() = {"FromName", "FromEmail", "ToEmails", "CcEmails", "BccEmails", "Subject", "HtmlBody", "TextBody"}

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Me.TabToolBar1.ButtonDelete.Visible = False
            Dim variables As String = Me.Request.QueryString("variables")
            If Not String.IsNullOrEmpty(variables) Then Me.MailTemplate1.SetVariables(variables.Split(","c))
            If Not Me.IsPostBack Then
                Me.ClientScript.RegisterStartupScript(Me.GetType(), "LoadTemplate", "Sys.Application.add_load(LoadTemplate);", True)
            ElseIf Me.ViewState("Loaded") Is Nothing AndAlso Not String.IsNullOrEmpty(Me.HiddenFieldTemplate.Value) Then
                ' The post of the page's template: the form shows it.
                Dim template As New CustomMailTemplate()
                Dim values As Specialized.NameValueCollection = HttpUtility.ParseQueryString(Me.HiddenFieldTemplate.Value)
                For Each name As String In TemplateValues
                    GetType(CustomMailTemplate).GetProperty(name).SetValue(template, values(name))
                Next
                Me.MailTemplate1.LoadTemplate(template)
                Me.ViewState("Loaded") = True
            End If
        End Sub

        Private Sub TabToolBar1_ButtonClick(sender As Object, e As Telerik.Web.UI.RadToolBarEventArgs) Handles TabToolBar1.ButtonClick
            If e.Item.Value <> "save" Then Return
            Me.Validate("MailTemplate")
            If Not Me.IsValid Then Return
            Dim template As New CustomMailTemplate()
            Me.MailTemplate1.SaveTemplate(template)
            Me.HiddenFieldTemplate.Value = String.Join("&", TemplateValues.Select(Function(name) name & "=" & HttpUtility.UrlEncode(CStr(GetType(CustomMailTemplate).GetProperty(name).GetValue(template)))))
            Me.ClientScript.RegisterStartupScript(Me.GetType(), "SetTemplateAndClose", "SetTemplateAndClose();", True)
        End Sub
    End Class
End Namespace
