' Stand-in for the SDK's theme settings (TCAdmin.SDK.Web.Theme): the one system theme, Default,
' with the plain layout: not full screen, side bar shown, the mobile layout for mobile browsers
' only, and no custom header or footer HTML.
Namespace TCAdmin.SDK.Web
    Public Class ThemeInfo
        Public Property Name As String
    End Class

    Public Class Theme
        Public Shared Function GetSelectedSystemThemeInfo() As ThemeInfo
            Return New ThemeInfo With {.Name = "Default"}
        End Function

        ''' <summary>The custom theme named by the theme cookie; there are no custom themes, so none.</summary>
        Public Shared Function GetSelectedCustomThemeFullId() As String
            Return String.Empty
        End Function

        Public Shared Function IsFullScreenMode() As Boolean
            Return False
        End Function

        Public Shared Function IsSideBarEnabled() As Boolean
            Return True
        End Function

        Public Shared Function IsMobile() As Boolean
            Dim context As System.Web.HttpContext = System.Web.HttpContext.Current
            Return context IsNot Nothing AndAlso context.Request.Browser.IsMobileDevice
        End Function

        Public Shared Function HasCustomHtmlHeader() As Boolean
            Return Not String.IsNullOrEmpty(GetCustomHtmlHeader())
        End Function

        Public Shared Function HasCustomHtmlFooter() As Boolean
            Return False
        End Function

        Public Shared Function GetCustomHtmlHeader() As String
            Return String.Empty
        End Function
    End Class
End Namespace
