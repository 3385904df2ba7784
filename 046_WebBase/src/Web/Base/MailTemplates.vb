''' <summary>
''' Code-behind of ~/Interface/Base/MailTemplates.aspx: the mail templates, in the MailTemplates1 list.
''' </summary>
Public Class MailTemplates
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents MailTemplates1 As Global.Web.Base.MailTemplates1
End Class
