' Stand-in for the SDK's theme settings (TCAdmin.SDK.Web.Theme): the theme of the request is the
' one of the theme cookie (set at sign-in), else the custom theme of the address's host name, else
' the default custom theme. A custom theme (TCAdmin.Web.Theme) draws on top of its system theme:
' the pages link its combined stylesheet (~/CssCombine.ashx?theme=OWNER:THEMEID), put its title
' before theirs and show its custom header and footer HTML. The only system theme with a compiled
' theme class is Default. The plain layout: not full screen, side bar shown, the mobile layout for
' mobile browsers only.
Imports System.Web

Namespace TCAdmin.SDK.Web
    Public Class ThemeInfo
        Public Property Name As String
    End Class

    Public Class Theme
        Public Const CookieName As String = "__TCAdmin2Theme"
        Public Const CombinedStyleSheetUrl As String = "~/CssCombine.ashx?theme="

        ''' <summary>The custom theme of the request: the one the theme cookie names, else the one of the request's host name, else the default custom theme; Nothing for none.</summary>
        Public Shared Function GetSelectedCustomTheme() As Global.TCAdmin.Web.Theme
            Dim context As HttpContext = HttpContext.Current
            Dim cookie As HttpCookie = If(context Is Nothing, Nothing, context.Request.Cookies(CookieName))
            Dim chosen As Global.TCAdmin.Web.Theme = If(cookie Is Nothing, Nothing, Global.TCAdmin.Web.Theme.GetTheme(cookie.Value))
            If cookie Is Nothing Then
                Dim themes As List(Of Global.TCAdmin.Web.Theme) = Global.TCAdmin.Web.Theme.GetThemes()
                chosen = If(themes.Find(Function(t) String.Equals(t.HostName, context.Request.Url.Host, StringComparison.OrdinalIgnoreCase)), themes.Find(Function(t) t.IsDefault))
            End If
            Return If(chosen IsNot Nothing AndAlso chosen.Enabled, chosen, Nothing)
        End Function

        Public Shared Function GetSelectedSystemThemeInfo() As ThemeInfo
            Return New ThemeInfo With {.Name = "Default"}
        End Function

        ''' <summary>The full id (OWNER:THEMEID) of the custom theme of the request; empty for none.</summary>
        Public Shared Function GetSelectedCustomThemeFullId() As String
            Dim custom As Global.TCAdmin.Web.Theme = GetSelectedCustomTheme()
            Return If(custom Is Nothing, String.Empty, custom.FullId)
        End Function

        ''' <summary>Links the custom theme's combined stylesheet in the page's head.</summary>
        Public Shared Sub AddCustomStyleSheet(page As System.Web.UI.Page)
            Dim id As String = GetSelectedCustomThemeFullId()
            If id.Length = 0 OrElse page.Header Is Nothing Then Return
            Dim link As New System.Web.UI.HtmlControls.HtmlLink With {.Href = page.ResolveUrl(CombinedStyleSheetUrl & HttpUtility.UrlEncode(id))}
            link.Attributes("rel") = "stylesheet"
            link.Attributes("type") = "text/css"
            page.Header.Controls.Add(link)
        End Sub

        ''' <summary>The custom theme's prefix of the page titles; empty for none.</summary>
        Public Shared Function GetPageTitlePrefix() As String
            Dim custom As Global.TCAdmin.Web.Theme = GetSelectedCustomTheme()
            Return If(If(custom Is Nothing, Nothing, custom.PageTitle), String.Empty)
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
            Return Not String.IsNullOrEmpty(GetCustomHtmlFooter())
        End Function

        Public Shared Function GetCustomHtmlHeader() As String
            Dim custom As Global.TCAdmin.Web.Theme = GetSelectedCustomTheme()
            Return If(If(custom Is Nothing, Nothing, custom.HtmlHeader), String.Empty)
        End Function

        Public Shared Function GetCustomHtmlFooter() As String
            Dim custom As Global.TCAdmin.Web.Theme = GetSelectedCustomTheme()
            Return If(If(custom Is Nothing, Nothing, custom.HtmlFooter), String.Empty)
        End Function
    End Class
End Namespace
