' Stand-in for the SDK's custom theme (TCAdmin.Web.Theme): a theme made on the themes pages on top
' of a system theme (a folder of ~/App_Themes), kept in the object store. Its files live where the
' combined stylesheet handler (~/CssCombine.ashx) reads them, ~/User_Themes/OWNER/THEMEID/: the
' Theme.config that names its system theme and holds its options (Theme.KEY overrides the system
' theme's Theme.config value KEY), and its custom stylesheet. They are written from the store on
' save, and again when the web root no longer has them. Its full id (OWNER:THEMEID) is the value
' of the theme cookie when it is chosen at sign-in.
Imports System.IO
Imports System.Web
Imports TCAdmin.SDK.Database
Imports TCAdmin.SDK.Objects

Namespace TCAdmin.Web
    Public Class Theme
        Inherits ObjectBase

        Public Const CustomCssFileName As String = "Custom.css"

        ''' <summary>The user the theme belongs to (0: the system).</summary>
        Public Property OwnerId As Integer
            Get
                Return CInt(If(GetValue("OwnerId"), "0"))
            End Get
            Set(value As Integer)
                SetValue("OwnerId", value)
            End Set
        End Property

        Public Property ThemeId As String
            Get
                Return GetValue("ThemeId")
            End Get
            Set(value As String)
                SetValue("ThemeId", value)
            End Set
        End Property

        Public ReadOnly Property FullId As String
            Get
                Return Me.OwnerId & ":" & Me.ThemeId
            End Get
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property SystemTheme As String
            Get
                Return If(GetValue("SystemTheme"), "Default")
            End Get
            Set(value As String)
                SetValue("SystemTheme", value)
            End Set
        End Property

        ''' <summary>The prefix of the page titles.</summary>
        Public Property PageTitle As String
            Get
                Return GetValue("PageTitle")
            End Get
            Set(value As String)
                SetValue("PageTitle", value)
            End Set
        End Property

        Public Property HostName As String
            Get
                Return GetValue("HostName")
            End Get
            Set(value As String)
                SetValue("HostName", value)
            End Set
        End Property

        Public Property LogOutUrl As String
            Get
                Return GetValue("LogOutUrl")
            End Get
            Set(value As String)
                SetValue("LogOutUrl", value)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return GetValue("Enabled") <> "False"
            End Get
            Set(value As Boolean)
                SetValue("Enabled", value)
            End Set
        End Property

        ''' <summary>The theme of visitors who chose none.</summary>
        Public Property IsDefault As Boolean
            Get
                Return GetValue("IsDefault") = "True"
            End Get
            Set(value As Boolean)
                SetValue("IsDefault", value)
            End Set
        End Property

        Public Property DefaultResellerTheme As Boolean
            Get
                Return GetValue("DefaultResellerTheme") = "True"
            End Get
            Set(value As Boolean)
                SetValue("DefaultResellerTheme", value)
            End Set
        End Property

        Public Property HtmlHeader As String
            Get
                Return GetValue("HtmlHeader")
            End Get
            Set(value As String)
                SetValue("HtmlHeader", value)
            End Set
        End Property

        Public Property HtmlFooter As String
            Get
                Return GetValue("HtmlFooter")
            End Get
            Set(value As String)
                SetValue("HtmlFooter", value)
            End Set
        End Property

        ''' <summary>The theme's own stylesheet, drawn after the system theme's.</summary>
        Public Property CustomCss As String
            Get
                Return GetValue("CustomCss")
            End Get
            Set(value As String)
                SetValue("CustomCss", value)
            End Set
        End Property

        ''' <summary>The options of its system theme the theme sets (FILE.KEY, e.g. Theme.Page.Background.Color, and the value), kept as one line each.</summary>
        Public Property Options As Dictionary(Of String, String)
            Get
                Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In If(GetValue("Options"), String.Empty).Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                    Dim split As Integer = line.IndexOf("="c)
                    If split > 0 Then values(line.Substring(0, split)) = line.Substring(split + 1)
                Next
                Return values
            End Get
            Set(value As Dictionary(Of String, String))
                SetValue("Options", String.Join(ControlChars.Lf, value.Where(Function(o) Not String.IsNullOrEmpty(o.Value)).Select(Function(o) o.Key & "=" & o.Value.Replace(ControlChars.Cr, "").Replace(ControlChars.Lf, " "))))
            End Set
        End Property

        ''' <summary>A themes grid shows the name, the system theme and whether it is enabled and the default.</summary>
        Public Overrides Function GetGridColumns() As List(Of GridColumnInfo)
            Dim columns As List(Of GridColumnInfo) = MyBase.GetGridColumns()
            Dim shown As String() = {"Name", "SystemTheme", "Enabled", "IsDefault"}
            columns.RemoveAll(Function(c) c.Name = "HtmlHeader" OrElse c.Name = "HtmlFooter" OrElse c.Name = "CustomCss" OrElse c.Name = "Options")
            columns.ForEach(Sub(c) c.Shown = shown.Contains(c.Name))
            Return columns
        End Function

        ''' <summary>Saves the theme and writes its files; a default theme makes the others not default.</summary>
        Public Shadows Sub Save()
            If String.IsNullOrEmpty(Me.ThemeId) Then Me.ThemeId = Guid.NewGuid().ToString()
            MyBase.Save()
            WriteFiles()
            If Not Me.IsDefault Then Return
            For Each other As Theme In GetList(Of Theme)().FindAll(Function(t) t.IsDefault AndAlso t.Id <> Me.Id)
                other.IsDefault = False
                other.Save()
            Next
        End Sub

        Public Shadows Sub Delete()
            MyBase.Delete()
            Dim folder As String = GetFolder()
            If folder IsNot Nothing AndAlso Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Sub

        ''' <summary>The folder of the theme's files in the web root (Nothing outside a web request).</summary>
        Public Function GetFolder() As String
            Dim context As HttpContext = HttpContext.Current
            Return If(context Is Nothing, Nothing, context.Server.MapPath(String.Format("~/User_Themes/{0}/{1}/", Me.OwnerId, New Guid(Me.ThemeId))))
        End Function

        ''' <summary>Writes Theme.config (the system theme, the name and the options) and the custom stylesheet to the theme's folder.</summary>
        Public Sub WriteFiles()
            Dim folder As String = GetFolder()
            If folder Is Nothing Then Return
            Directory.CreateDirectory(folder)
            Dim config As New XmlField()
            config.SetValue("CustomTheme.SystemTheme", Me.SystemTheme)
            config.SetValue("CustomTheme.Name", Me.Name)
            For Each setting As KeyValuePair(Of String, String) In Me.Options
                config.SetValue(setting.Key, setting.Value)
            Next
            config.SaveToFile(Path.Combine(folder, "Theme.config"))
            Dim css As String = Path.Combine(folder, CustomCssFileName)
            If String.IsNullOrEmpty(Me.CustomCss) Then
                File.Delete(css)
            Else
                File.WriteAllText(css, Me.CustomCss)
            End If
        End Sub

        ''' <summary>The enabled themes.</summary>
        Public Shared Function GetThemes() As List(Of Theme)
            Return GetList(Of Theme)().FindAll(Function(t) t.Enabled)
        End Function

        ''' <summary>The stored theme of the full id (OWNER:THEMEID), or Nothing; its files are written again if the web root lacks them.</summary>
        Public Shared Function GetTheme(fullId As String) As Theme
            If String.IsNullOrEmpty(fullId) Then Return Nothing
            Dim found As Theme = GetList(Of Theme)().Find(Function(t) String.Equals(t.FullId, fullId, StringComparison.OrdinalIgnoreCase))
            If found IsNot Nothing AndAlso found.GetFolder() IsNot Nothing AndAlso Not File.Exists(Path.Combine(found.GetFolder(), "Theme.config")) Then found.WriteFiles()
            Return found
        End Function
    End Class
End Namespace
