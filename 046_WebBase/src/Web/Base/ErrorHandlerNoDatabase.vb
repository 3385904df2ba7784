''' <summary>
''' Code-behind of the error page for when the store can't be read
''' (~/Interface/Base/ErrorHandlerNoDatabase.aspx): the error page without a master page, which
''' reads nothing from the store (no sign-in check, theme or language).
''' </summary>
Public Class ErrorHandlerNoDatabase
    Inherits Global.Web.Base.ErrorHandler

    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>Skips the page base's sign-in check and theme, which read the store.</summary>
    Protected Overrides Sub OnPreInit(e As EventArgs)
    End Sub

    ''' <summary>Skips the language of the sign-in, which is read from the store.</summary>
    Protected Overrides Sub InitializeCulture()
    End Sub

    ''' <summary>Skips the page base's translations, custom theme and page title, which are read from the store.</summary>
    Protected Overrides Sub OnPreRender(e As EventArgs)
    End Sub
End Class
