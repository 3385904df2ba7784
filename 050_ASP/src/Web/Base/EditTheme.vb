Namespace Web.Base
    ''' <summary>
    ''' Code-behind of ~/Interface/Base/EditTheme.aspx: the ThemeDetails1 form edits the custom theme
    ''' of ?themeowner= and ?themeid=.
    ''' </summary>
    Public Class EditTheme
        Inherits TCAdmin.SDK.Web.UI.Page

        Protected WithEvents ThemeDetails1 As Global.Web.Base.ThemeDetails
    End Class
End Namespace
