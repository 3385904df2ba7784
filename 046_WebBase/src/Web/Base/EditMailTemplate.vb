''' <summary>
''' Code-behind of ~/Interface/Base/EditMailTemplate.aspx: the MailTemplateDetails1 form edits the
''' mail template of ?templateid=.
''' </summary>
Public Class EditMailTemplate
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents MailTemplateDetails1 As Global.Web.Base.MailTemplateDetails
End Class
