''' <summary>The grid: the users list shows the stored users ten to a page, sorted by the column clicked.</summary>
' The test fills the list with users of its own, so it has a site of its own.
Public Class GridTests
    Implements IClassFixture(Of Site)

    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub UsersListPagesAndSortsTheStoredUsers()
        Dim browser = Site.SignIn()
        ' Names that sort before any other user's.
        Dim prefix = "00" & New String(Guid.NewGuid().ToString("N").Where(AddressOf Char.IsLetter).Take(6).ToArray())
        For i = 1 To 11
            browser.Open("Interface/Base/CreateUser.aspx")
            browser.Post("save", "DropDownListUserType", "0", "TextBoxLabelUserName", prefix & i.ToString("00"),
                         "TextBoxPrimaryEmail", prefix & i & "@example.com", "TextBoxPassword", "Grid-Pass1")
        Next
        browser.Open("Interface/Base/Users.aspx")

        PostBack(browser, "Sort$UserName")
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) prefix & i.ToString("00")), UserNames(browser))
        PostBack(browser, "Page$1")
        Assert.Equal(prefix & "11", UserNames(browser).First())

        PostBack(browser, "Sort$UserName")
        Dim pages = CInt(Regex.Match(browser.Html, "Page \d+ of (\d+), \d+ items").Groups(1).Value)
        PostBack(browser, "Page$" & (pages - 1))
        Assert.Equal(prefix & "01", UserNames(browser).Last())
    End Sub

    ''' <summary>The user names of the grid's rows (its first column).</summary>
    Private Shared Function UserNames(browser As Browser) As List(Of String)
        Return Regex.Matches(browser.Html, "<tr id=""[^""]*WebGrid_r\d+""[^>]*>.*?<a [^>]*>([^<]*)</a>", RegexOptions.Singleline).
            Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
    End Function

    ''' <summary>A list's last page, where its newest objects are (a grid shows ten a page, in the order they were made).</summary>
    Friend Shared Function LastPage(browser As Browser) As String
        Dim pages = CInt("0" & Regex.Match(browser.Html, "Page \d+ of (\d+),").Groups(1).Value)
        If pages > 1 Then PostBack(browser, "Page$" & (pages - 1))
        Return browser.Html
    End Function

    ''' <summary>Clicks the grid's sort or pager link of this argument: the form goes back with the grid as event target.</summary>
    Friend Shared Sub PostBack(browser As Browser, argument As String)
        Dim target = Regex.Match(browser.Html, "__doPostBack\(&#39;([^&]*WebGrid)&#39;").Groups(1).Value
        browser.Post("__VIEWSTATE", "__EVENTTARGET", target, "__EVENTARGUMENT", argument)
    End Sub
End Class
