''' <summary>
''' Code-behind of ~/Interface/Base/TranslatePages.aspx: the TranslatePages1 form translates the
''' page titles and icons, page categories and grid columns into the language of ?langid= (else the
''' one the user chose at sign-in).
''' </summary>
Public Class TranslatePages
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents TranslatePages1 As Global.Web.Base.TranslatePages1
End Class
