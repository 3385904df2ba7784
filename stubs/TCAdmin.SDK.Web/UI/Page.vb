' Stand-in for the SDK's page base class (TCAdmin.SDK.Web.UI.Page): module and page ids, the
' signed-in and permission checks, theme and culture (from the language chosen at sign-in, kept in
' its cookie). The compiled pages' string resource was a native resource of the original
' assemblies and is not in the files: reading it gives nothing, and a literal drawn from it is
' empty.
Imports System.Web
Imports System.Web.UI

Namespace TCAdmin.SDK.Web.UI
    Public Class Page
        Inherits System.Web.UI.Page

        Private _moduleId As String

        ''' <summary>The module as the compiled page sets it, else the module of the page's folder.</summary>
        Public Property ModuleId As String
            Get
                Return If(_moduleId, PagePermissions.GetModuleId(Me.AppRelativeVirtualPath))
            End Get
            Set(value As String)
                _moduleId = value
            End Set
        End Property
        Public Property PageId As Integer
        Public Property IsDialog As Boolean

        ''' <summary>The page's AJAX manager: none, postbacks send the whole page.</summary>
        Public ReadOnly Property DefaultAjaxManager As Telerik.Web.UI.RadAjaxControl
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>The application object of the request (the designer partials of some pages read it from here).</summary>
        Protected ReadOnly Property ApplicationInstance As HttpApplication
            Get
                Return Me.Context.ApplicationInstance
            End Get
        End Property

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
            Dim user As TCAdmin.SDK.Objects.User = TCAdmin.SDK.Web.Session.GetCurrentUser()
            If user IsNot Nothing AndAlso TCAdmin.SDK.Objects.SystemSettings.GetSettings().IsInMaintenanceFor(user) Then
                ' Maintenance mode signs users out: to its redirect URL, else to the login page, which shows its message.
                TCAdmin.SDK.Web.Session.Logout()
                Me.Response.Redirect(If(TCAdmin.SDK.Objects.SystemSettings.GetSettings().MaintenanceRedirectUrl, LoginUrl), True)
            End If
            If Me.RequiresLogin AndAlso user Is Nothing Then
                Me.Response.Redirect(LoginUrl & "?ReturnUrl=" & HttpUtility.UrlEncode(Me.Request.RawUrl), True)
            ElseIf Me.RequiresLogin AndAlso Not TCAdmin.SDK.Objects.Role.CanOpen(user, Me.ModuleId, Me.PageId) Then
                ' A signed-in user whose role lacks the permission of this page (its ModuleId and PageId) is kept from it.
                Me.Response.Clear()
                Me.Response.StatusCode = 403
                Me.Response.Write("You do not have permission to open this page.")
                Me.Response.End()
            End If
            Me.Theme = TCAdmin.SDK.Web.Theme.GetSelectedSystemThemeInfo().Name
        End Sub

        Protected Overrides Sub InitializeCulture()
            MyBase.InitializeCulture()
            Dim cookie As HttpCookie = Me.Context.Request.Cookies(LanguageCookieName)
            Dim id As Integer
            If cookie Is Nothing OrElse Not Integer.TryParse(cookie.Value, id) Then Return
            Dim language As TCAdmin.SDK.Objects.Language = TCAdmin.SDK.Objects.ObjectBase.GetById(Of TCAdmin.SDK.Objects.Language)(id)
            If language IsNot Nothing AndAlso Not String.IsNullOrEmpty(language.Culture) Then
                Me.Culture = language.Culture
                Me.UICulture = language.Culture
            End If
        End Sub

        ''' <summary>
        ''' Before drawing: the page's title (its name in its module, in the request's language, after
        ''' the custom theme's title prefix) in the head and the master's description, the custom
        ''' theme's combined stylesheet, and the translations of the page's own controls.
        ''' </summary>
        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Translations.ApplyWebForm(Me)
            TCAdmin.SDK.Web.Theme.AddCustomStyleSheet(Me)
            Dim title As String = Translations.GetPageTitle(Me.ModuleId, Me.PageId)
            If title Is Nothing OrElse Me.Header Is Nothing Then Return
            If String.IsNullOrEmpty(Me.Title) Then Me.Title = TCAdmin.SDK.Web.Theme.GetPageTitlePrefix() & title
            Dim description As System.Web.UI.WebControls.Label = TryCast(If(Me.Master Is Nothing, Nothing, Me.Master.FindControl("LabelPageDescription")), System.Web.UI.WebControls.Label)
            If description IsNot Nothing Then description.Text = title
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
