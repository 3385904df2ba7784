''' <summary>
''' Code-behind of ~/Interface/Base/TranslateOther.aspx: the TranslateOther1 form translates the
''' messages of the resource classes into the language of ?langid= (else the one the user chose at
''' sign-in).
''' </summary>
Public Class TranslateOther
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents TranslateOther1 As Global.Web.Base.TranslateOther1
End Class
