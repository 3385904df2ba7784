' Stand-in for the SDK's site map: which page leads to which, drawn as the page icons of the main
' master. The SDK's own map can't be had; the web root's App_Data/SiteMap.txt holds it (that file
' says how). A page named there that is not compiled into the site (PagePermissions.FindPage) or
' that the user's role does not open (Role.CanOpen) is left out; $[name] in an address takes the
' request's query string value of name. A page icon's text is translated (Translate Pages).
Imports System.Text.RegularExpressions
Imports System.Web

Namespace TCAdmin.SDK.Web
    Public Class SiteMap
        Public Const FilePath As String = "~/App_Data/SiteMap.txt"
        Private Shared _map As Dictionary(Of String, List(Of (Url As String, Title As String)))

        ''' <summary>The pages (address and title) that the page of this virtual path leads to and that the user opens, in the map's order.</summary>
        Public Shared Function GetChildPages(virtualPath As String, user As TCAdmin.SDK.Objects.User) As List(Of (Url As String, Title As String))
            Dim children As List(Of (Url As String, Title As String)) = Nothing
            If user Is Nothing OrElse Not GetMap().TryGetValue(virtualPath, children) Then Return New List(Of (Url As String, Title As String))()
            Dim query As Specialized.NameValueCollection = HttpContext.Current.Request.QueryString
            Return children.FindAll(Function(child)
                                        Dim ids = PagePermissions.FindPage(child.Url.Split("?"c)(0))
                                        Return ids.HasValue AndAlso TCAdmin.SDK.Objects.Role.CanOpen(user, ids.Value.ModuleId, ids.Value.PageId)
                                    End Function).ConvertAll(Function(child)
                                                                 ' The title is the page icon's text, in the request's language.
                                                                 Dim ids = PagePermissions.FindPage(child.Url.Split("?"c)(0)).Value
                                                                 Return (Regex.Replace(child.Url, "\$\[(\w+)\]", Function(m) HttpUtility.UrlEncode(If(query(m.Groups(1).Value), String.Empty))),
                                                                         Translations.Translate(Translations.PageKey(ids.ModuleId, ids.PageId, "IconText"), child.Title))
                                                             End Function)
        End Function

        ''' <summary>The map, read once: each page's virtual path with the pages it leads to.</summary>
        Private Shared Function GetMap() As Dictionary(Of String, List(Of (Url As String, Title As String)))
            If _map IsNot Nothing Then Return _map
            Dim map As New Dictionary(Of String, List(Of (Url As String, Title As String)))(StringComparer.OrdinalIgnoreCase)
            Dim children As List(Of (Url As String, Title As String)) = Nothing
            For Each line As String In IO.File.ReadAllLines(HttpContext.Current.Server.MapPath(FilePath))
                Dim fields As String() = line.Trim().Split(New Char() {" "c}, 2)
                If fields(0).Length = 0 OrElse fields(0).StartsWith("#") Then Continue For
                If Not Char.IsWhiteSpace(line(0)) Then
                    children = New List(Of (Url As String, Title As String))()
                    map(fields(0)) = children
                Else
                    Dim title As String = If(fields.Length > 1, fields(1).Trim(), PagePermissions.Words(IO.Path.GetFileNameWithoutExtension(fields(0).Split("?"c)(0))))
                    children.Add((fields(0), title))
                End If
            Next
            _map = map
            Return map
        End Function
    End Class
End Namespace
