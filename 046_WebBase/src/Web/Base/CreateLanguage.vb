''' <summary>
''' Code-behind of ~/Interface/Base/CreateLanguage.aspx: the LanguageDetails1 form makes a new language.
''' </summary>
Public Class CreateLanguage
    Inherits TCAdmin.SDK.Web.UI.Page

    Protected WithEvents LanguageDetails1 As Global.Web.Base.LanguageDetails

    Protected Overrides Sub OnInit(e As EventArgs)
        MyBase.OnInit(e)
        Me.LanguageDetails1.NewLanguageMode = True
    End Sub
End Class
