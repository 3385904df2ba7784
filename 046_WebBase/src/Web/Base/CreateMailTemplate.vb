''' <summary>
''' Code-behind of ~/Interface/Base/CreateMailTemplate.aspx: the MailTemplateDetails1 form makes a new
''' mail template (from the one of ?basetemplateid= when given).
''' </summary>
Public Class CreateMailTemplate
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents MailTemplateDetails1 As Global.Web.Base.MailTemplateDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.MailTemplateDetails1.NewTemplateMode = True
    End Sub
End Class
