Imports System.Net
Imports System.Net.Http
Imports System.Text

''' <summary>
''' Uses the site as a browser does: keeps its cookies, follows redirects, and posts a page's form
''' back with its hidden fields (view state, event validation), the values of its other fields, the
''' values given and the clicked button.
''' </summary>
Public Class Browser
    Private ReadOnly Client As HttpClient

    ''' <summary>The address of the page shown, after redirects.</summary>
    Public Property Url As Uri
    ''' <summary>The markup of the page shown.</summary>
    Public Property Html As String

    Public Sub New(address As Uri)
        Dim handler As New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = True}
        Client = New HttpClient(handler) With {.BaseAddress = address, .Timeout = TimeSpan.FromMinutes(5)}
    End Sub

    Public Function Open(path As String) As String
        Return Show(Client.GetAsync(path).Result)
    End Function

    ''' <summary>
    ''' Clicks the button of the given ID, after setting fields given as pairs of control ID and
    ''' value; the names posted (the UniqueIDs) are read off the page.
    ''' </summary>
    Public Function Post(buttonId As String, ParamArray idsAndValues As String()) As String
        Dim fields = Inputs()
        Dim values As New Dictionary(Of String, String)
        For Each field In fields
            Dim type = If(field.ContainsKey("type"), field("type").ToLowerInvariant(), "text")
            If Not field.ContainsKey("name") OrElse {"submit", "button", "image", "reset", "file", "empty"}.Contains(type) Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not field.ContainsKey("checked") Then Continue For
            values(field("name")) = If(field.ContainsKey("value"), field("value"), If(type = "checkbox", "on", ""))
        Next
        For i = 0 To idsAndValues.Length - 1 Step 2
            Dim name = Find(fields, idsAndValues(i))("name")
            ' Nothing leaves the field out, as a browser does with a check box that is not ticked.
            If idsAndValues(i + 1) Is Nothing Then values.Remove(name) Else values(name) = idsAndValues(i + 1)
        Next
        If buttonId Is Nothing Then
            values("__EVENTTARGET") = Find(fields, idsAndValues(0))("name")
        Else
            Dim button = Find(fields, buttonId)
            values(button("name")) = If(button.ContainsKey("value"), button("value"), "")
        End If

        Dim action = WebUtility.HtmlDecode(Regex.Match(Html, "<form\b[^>]*\baction=""([^""]*)""", RegexOptions.IgnoreCase).Groups(1).Value)
        If upload IsNot Nothing Then
            ' A form with a file is posted as multipart/form-data, the file under its input's name.
            Dim multipart As New MultipartFormDataContent()
            For Each v In values
                multipart.Add(New StringContent(v.Value, Encoding.UTF8), v.Key)
            Next
            multipart.Add(New ByteArrayContent(Encoding.UTF8.GetBytes(upload.Item3)), Find(fields, upload.Item1)("name"), upload.Item2)
            upload = Nothing
            Return Show(Client.PostAsync(New Uri(Url, action), multipart).Result)
        End If
        Dim body = String.Join("&", values.Select(Function(v) WebUtility.UrlEncode(v.Key) & "=" & WebUtility.UrlEncode(v.Value)))
        Return Show(Client.PostAsync(New Uri(Url, action), New StringContent(body, Encoding.UTF8, "application/x-www-form-urlencoded")).Result)
    End Function

    ''' <summary>Clicks the link (a link button) of the given ID, which posts the form back with it as the event target.</summary>
    Public Function PostBack(linkId As String, ParamArray idsAndValues As String()) As String
        Dim target = Regex.Match(Html, "__doPostBack\(&#39;([^&]*\$" & linkId & ")&#39;").Groups(1).Value
        If target.Length = 0 Then Throw New InvalidOperationException($"No link {linkId} on {Url}:{vbLf}{Html}")
        Return Post("__VIEWSTATE", {"__EVENTTARGET", target}.Concat(idsAndValues).ToArray())
    End Function

    ''' <summary>Sets a field that posts the page back when it changes (AutoPostBack), as the page's script does.</summary>
    Public Function Change(id As String, value As String) As String
        Return Post(Nothing, id, value)
    End Function

    Private upload As Tuple(Of String, String, String)

    ''' <summary>Clicks the button as Post does, with a file (name and text) chosen in the file input of the given ID.</summary>
    Public Function PostFile(buttonId As String, fileInputId As String, fileName As String, content As String, ParamArray idsAndValues As String()) As String
        upload = Tuple.Create(fileInputId, fileName, content)
        Return Post(buttonId, idsAndValues)
    End Function

    Private Function Show(response As HttpResponseMessage) As String
        Url = response.RequestMessage.RequestUri
        Html = response.Content.ReadAsStringAsync().Result
        If Not response.IsSuccessStatusCode Then Throw New HttpRequestException($"{CInt(response.StatusCode)} from {Url}:{vbLf}{Html}")
        Return Html
    End Function

    ''' <summary>The page's inputs, selects and text areas, each as its attributes; a select's value is its chosen option's, a text area's its text.</summary>
    Private Function Inputs() As List(Of Dictionary(Of String, String))
        Dim found As New List(Of Dictionary(Of String, String))
        For Each tag As Match In Regex.Matches(Html, "<input\b(?:[^>""]|""[^""]*"")*>|<select\b.*?</select>|<textarea\b(?:[^>""]|""[^""]*"")*>.*?</textarea>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim field = Attributes(Regex.Match(tag.Value, "<(?:[^>""]|""[^""]*"")*>").Value)
            If tag.Value.StartsWith("<select", StringComparison.OrdinalIgnoreCase) Then
                Dim options = Regex.Matches(tag.Value, "<option\b[^>]*>", RegexOptions.IgnoreCase).Cast(Of Match)().Select(Function(o) Attributes(o.Value)).ToList()
                Dim chosen = If(options.FirstOrDefault(Function(o) o.ContainsKey("selected")), options.FirstOrDefault())
                ' A list with nothing to choose is found by its ID but posts nothing, as in a browser.
                field("type") = If(chosen Is Nothing, "empty", "select")
                If chosen IsNot Nothing Then field("value") = If(chosen.ContainsKey("value"), chosen("value"), "")
            ElseIf tag.Value.StartsWith("<textarea", StringComparison.OrdinalIgnoreCase) Then
                ' Like a browser, without the one line break that follows the tag.
                field("value") = WebUtility.HtmlDecode(Regex.Match(tag.Value, "^<(?:[^>""]|""[^""]*"")*>(?:\r?\n)?(.*)</textarea>", RegexOptions.Singleline).Groups(1).Value)
            End If
            found.Add(field)
        Next
        Return found
    End Function

    Private Function Find(fields As List(Of Dictionary(Of String, String)), id As String) As Dictionary(Of String, String)
        Dim field = fields.FirstOrDefault(Function(f) f.ContainsKey("name") AndAlso (f("name") = id OrElse f("name").EndsWith("$" & id)))
        If field Is Nothing Then Throw New InvalidOperationException($"No field {id} on {Url}:{vbLf}{Html}")
        Return field
    End Function

    Private Shared Function Attributes(tag As String) As Dictionary(Of String, String)
        Dim found As New Dictionary(Of String, String)
        For Each attribute As Match In Regex.Matches(tag, "([\w:-]+)\s*=\s*""([^""]*)""")
            found(attribute.Groups(1).Value.ToLowerInvariant()) = WebUtility.HtmlDecode(attribute.Groups(2).Value)
        Next
        Return found
    End Function
End Class
