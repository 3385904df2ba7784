''' <summary>
''' Code-behind of ~/Interface/Base/TranslateWebForms.aspx: the TranslateWebForms1 form translates
''' the texts of the web forms' controls into the language of ?langid= (else the one the user chose
''' at sign-in).
''' </summary>
Public Class TranslateWebForms
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents TranslateWebForms1 As Global.Web.Base.TranslateWebForms1
End Class
