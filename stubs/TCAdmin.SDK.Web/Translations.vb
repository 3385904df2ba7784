' Stand-in for the SDK's translation of the panel's texts (TCAdmin.SDK.Web.Translations): the
' language of the request (the one chosen at sign-in, kept in its cookie, else the default
' language) and the places its translations (TCAdmin.SDK.Objects.Translation) are read: a page's
' title (the page base class), a grid column's header (the grid), an attribute of a web form's
' control (the page and control base classes, before they draw) and a resource's message (the
' resource classes). The compiled pages' own string resources are not among them.
Imports System.Web
Imports System.Web.UI
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.SDK.Web
    Public Class Translations
        ''' <summary>The attributes of a web form's control that can be translated: text, tool tip and error message, but not the text of a field the user fills in.</summary>
        Public Shared Function GetWebFormAttributes(target As Control) As String()
            Return If(TypeOf target Is IEditableTextControl, New String() {"ToolTip", "ErrorMessage"}, New String() {"Text", "ToolTip", "ErrorMessage"})
        End Function

        <ThreadStatic>
        Private Shared _readingOriginal As Boolean

        ''' <summary>The id of the request's language: the one of the language cookie, else the default language's; 0 for none.</summary>
        Public Shared Function GetCurrentLanguageId() As Integer
            Dim context As HttpContext = HttpContext.Current
            Dim cookie As HttpCookie = If(context Is Nothing, Nothing, context.Request.Cookies(UI.Page.LanguageCookieName))
            Dim id As Integer
            If cookie IsNot Nothing AndAlso Integer.TryParse(cookie.Value, id) AndAlso ObjectBase.GetById(Of Language)(id) IsNot Nothing Then Return id
            Dim language As Language = Language.GetDefaultLanguage()
            Return If(language Is Nothing, 0, language.Id)
        End Function

        ''' <summary>The language a translation page works on: the one of the id given (its ?langid=), else the request's.</summary>
        Public Shared Function GetLanguageToTranslate(id As String) As Language
            Return If(Language.GetLanguage(id), ObjectBase.GetById(Of Language)(GetCurrentLanguageId()))
        End Function

        ''' <summary>The request's language's text for the key, or the original.</summary>
        Public Shared Function Translate(key As String, original As String) As String
            Return Translation.GetText(GetCurrentLanguageId(), key, original)
        End Function

        Public Shared Function PageKey(moduleId As String, pageId As Integer, part As String) As String
            Return String.Format("Page:{0}:{1}:{2}", moduleId.ToLowerInvariant(), pageId, part)
        End Function

        Public Shared Function CategoryKey(moduleId As String) As String
            Return "Category:" & moduleId.ToLowerInvariant()
        End Function

        Public Shared Function ColumnKey(className As String, columnName As String) As String
            Return String.Format("Column:{0}:{1}", className, columnName)
        End Function

        Public Shared Function WebFormKey(virtualPath As String, controlId As String, attribute As String) As String
            Return String.Format("WebForm:{0}:{1}:{2}", virtualPath, controlId, attribute)
        End Function

        Public Shared Function ResourceKey(typeName As String, name As String) As String
            Return String.Format("Resource:{0}:{1}", typeName, name)
        End Function

        ''' <summary>A resource class's message in the request's language (the original while GetOriginal reads it).</summary>
        Public Shared Function GetResourceString(resourceType As Type, name As String, original As String) As String
            If _readingOriginal Then Return original
            Return Translate(ResourceKey(resourceType.FullName, name), original)
        End Function

        ''' <summary>A resource message as written, untranslated.</summary>
        Public Shared Function GetOriginal(message As Reflection.PropertyInfo) As String
            _readingOriginal = True
            Try
                Return CStr(message.GetValue(Nothing, Nothing))
            Finally
                _readingOriginal = False
            End Try
        End Function

        ''' <summary>The page's name in its module (none for a page without a permission of its own).</summary>
        Public Shared Function GetPageName(moduleId As String, pageId As Integer) As String
            For Each row As Data.DataRow In PagePermissions.GetPermissions(moduleId.ToLowerInvariant()).Rows
                If CInt(row("permission_id")) = pageId Then Return CStr(row("display_name"))
            Next
            Return Nothing
        End Function

        ''' <summary>The page's title in the request's language.</summary>
        Public Shared Function GetPageTitle(moduleId As String, pageId As Integer) As String
            Dim name As String = GetPageName(moduleId, pageId)
            Return If(name Is Nothing, Nothing, Translate(PageKey(moduleId, pageId, "Title"), name))
        End Function

        ''' <summary>Sets the translated attributes of the web form's controls (found by ID) in the request's language.</summary>
        Public Shared Sub ApplyWebForm(form As TemplateControl)
            Dim languageId As Integer = GetCurrentLanguageId()
            If languageId = 0 OrElse String.IsNullOrEmpty(form.AppRelativeVirtualPath) Then Return
            Dim prefix As String = WebFormKey(form.AppRelativeVirtualPath, String.Empty, String.Empty).TrimEnd(":"c) & ":"
            For Each text As KeyValuePair(Of String, String) In Translation.GetTranslations(languageId)
                If Not text.Key.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim parts As String() = text.Key.Substring(prefix.Length).Split(":"c)
                Dim target As Control = If(parts.Length = 2, form.FindControl(parts(0)), Nothing)
                Dim attribute As Reflection.PropertyInfo = If(target Is Nothing, Nothing, target.GetType().GetProperty(parts(1), GetType(String)))
                If attribute IsNot Nothing AndAlso attribute.CanWrite AndAlso GetWebFormAttributes(target).Contains(parts(1)) Then attribute.SetValue(target, text.Value, Nothing)
            Next
        End Sub
    End Class
End Namespace
