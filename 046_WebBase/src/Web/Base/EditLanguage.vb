''' <summary>
''' Code-behind of ~/Interface/Base/EditLanguage.aspx: the LanguageDetails1 form edits the language of ?langid=.
''' </summary>
Public Class EditLanguage
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents LanguageDetails1 As Global.Web.Base.LanguageDetails
End Class
