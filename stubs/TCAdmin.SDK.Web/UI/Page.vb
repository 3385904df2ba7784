' Stand-in for the SDK's page base class (TCAdmin.SDK.Web.UI.Page): module and page ids, the
' signed-in check, theme and culture (from the language chosen at sign-in, kept in its cookie). The compiled pages' string resource was a native resource of
' the original assemblies and is not in the files: reading it gives nothing, and a literal drawn
' from it is empty.
Imports System.Web
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class Page
        Inherits System.Web.UI.Page

        Public Property ModuleId As String = String.Empty
        Public Property PageId As Integer
        Public Property IsDialog As Boolean

        ''' <summary>Pages a visitor may open before signing in override this.</summary>
        Protected Overridable ReadOnly Property RequiresLogin As Boolean
            Get
                Return True
            End Get
        End Property

        Public Const LoginUrl As String = "~/Interface/Base/Login.aspx"
        Public Const LanguageCookieName As String = "__TCAdmin2Language"

        Protected Overrides Sub OnPreInit(e As EventArgs)
            MyBase.OnPreInit(e)
            If Me.RequiresLogin AndAlso TCAdmin.SDK.Web.Session.GetCurrentUser() Is Nothing Then
                Me.Response.Redirect(LoginUrl & "?ReturnUrl=" & HttpUtility.UrlEncode(Me.Request.RawUrl), True)
            End If
            Me.Theme = TCAdmin.SDK.Web.Theme.GetSelectedSystemThemeInfo().Name
        End Sub

        Protected Overrides Sub InitializeCulture()
            MyBase.InitializeCulture()
            Dim cookie As HttpCookie = Me.Request.Cookies(LanguageCookieName)
            Dim id As Integer
            If cookie Is Nothing OrElse Not Integer.TryParse(cookie.Value, id) Then Return
            Dim language As TCAdmin.SDK.Objects.Language = TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Language)(id)
            If language IsNot Nothing AndAlso Not String.IsNullOrEmpty(language.Culture) Then
                Me.Culture = language.Culture
                Me.UICulture = language.Culture
            End If
        End Sub

        Public Shadows Function ReadStringResource() As Object
            Return Nothing
        End Function

        Protected Shadows Sub SetStringResourcePointer(stringResourcePointer As Object, maxResourceOffset As Integer)
        End Sub

        Protected Shadows Function CreateResourceBasedLiteralControl(offset As Integer, size As Integer, fAsciiOnly As Boolean) As LiteralControl
            Return New LiteralControl(String.Empty)
        End Function

        Protected Shadows Sub WriteUTF8ResourceString(output As HtmlTextWriter, offset As Integer, size As Integer, fAsciiOnly As Boolean)
        End Sub
    End Class
End Namespace
