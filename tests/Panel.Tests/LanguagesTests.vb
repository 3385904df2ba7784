''' <summary>J09: languages, and the translation of pages, web forms and other texts.</summary>
<Collection("Site")>
Public Class LanguagesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Creates a language of that name on the create page and returns its id, from its row link in the list.</summary>
    Private Shared Function CreateLanguage(browser As Browser, name As String) As String
        browser.Open("Interface/Base/CreateLanguage.aspx")
        browser.Post("save", "TextBoxName", name, "DropDownListLanguages", "de-DE")
        Dim found = Regex.Match(browser.Html, "langid=(\d+)""[^>]*>" & name & "<")
        Assert.True(found.Success, name & " is not in the languages list")
        Return found.Groups(1).Value
    End Function

    ''' <summary>Signs in as the administrator with the language of that id chosen on the login page.</summary>
    Private Function SignInWith(languageId As String) As Browser
        Dim browser As New Browser(Site.Address)
        browser.Open("Interface/Base/Login.aspx")
        browser.Post("ButtonLogin", "TextBoxUserId", Site.User, "TextBoxPassword", Site.Password, "DropDownListLanguages", languageId)
        Return browser
    End Function

    ''' <summary>Clicks the tree node of that text: its link posts the form back with its tree and value as the event.</summary>
    Private Shared Sub ClickNode(browser As Browser, text As String)
        Dim link = Regex.Match(browser.Html, "__doPostBack\(&#39;([^&]+)&#39;,&#39;([^&]+)&#39;\)""[^>]*>" & Regex.Escape(text) & "</a>")
        Assert.True(link.Success, "No tree node " & text)
        browser.Post("__VIEWSTATE", "__EVENTTARGET", link.Groups(1).Value, "__EVENTARGUMENT", link.Groups(2).Value)
    End Sub

    <Fact>
    Public Sub ALanguageIsCreatedEditedAndItsTranslationShownToWhoChoseIt()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CreateLanguage.aspx")
        browser.Post("save", "TextBoxName", "")
        Assert.Contains("The language's name is required.", browser.Html)

        Dim name = "Deutsch " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CreateLanguage(browser, name)
        browser.Open("Interface/Base/EditLanguage.aspx?langid=" & id)
        Assert.Contains("selected=""selected"" value=""de-DE""", browser.Html)
        browser.Post("save", "TextBoxName", name & " (DE)")
        Assert.Contains("The language has been saved.", browser.Html)

        browser.Open("Interface/Base/TranslateOther.aspx?langid=" & id)
        ClickNode(browser, "Message_Confirm")
        Assert.Contains("Are you sure you want to run this script?", browser.Html)
        browser.Change("DropDownListResources", "TCAdmin.SDK.Web.Resources.UI.MasterPage")
        ClickNode(browser, "MyAccount")
        Assert.Contains("My Account", browser.Html)
        browser.Post("save", "TextBoxTranslatedText", "Mein Konto")
        Assert.Contains("The translation has been saved.", browser.Html)

        Dim german = SignInWith(id)
        Assert.Contains("Mein Konto", german.Html)
        Assert.Contains(name & " (DE)", german.Open("Interface/Base/Languages.aspx"))
    End Sub

    <Fact>
    Public Sub ATranslationShowsForItsLanguageOnly()
        Dim browser = Site.SignIn()
        Dim first = CreateLanguage(browser, "First " & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim second = CreateLanguage(browser, "Second " & Guid.NewGuid().ToString("N").Substring(0, 6))

        ' A page's title and icon text, and a grid column's header (Translate Pages).
        browser.Open("Interface/Base/TranslatePages.aspx?langid=" & first)
        ClickNode(browser, "Languages")
        browser.Post("save", "TextBoxTranslatedTitle", "Sprachen", "TextBoxTranslatedIconText", "Sprachliste")
        ClickNode(browser, "Culture")
        browser.Post("save", "TextBoxTranslatedColumn", "Kultur")
        ' A web form control's text (Translate Web Forms).
        browser.Open("Interface/Base/TranslateWebForms.aspx?langid=" & first)
        browser.Post("save", "DropDownListWebForms", "~/Interface/Base/UserControls/LanguageDetails.ascx")
        ClickNode(browser, "LabelNumberFormat")
        Assert.Contains("Number Format:", browser.Html)
        browser.Post("save", "TextBoxValue", "Zahlenformat:")

        Dim translated = SignInWith(first)
        Assert.Contains(">Sprachliste<", translated.Html)
        Assert.Matches("<title>\s*Sprachen\s*</title>", translated.Open("Interface/Base/Languages.aspx"))
        Assert.Contains(">Kultur<", translated.Html)
        Assert.Contains("Zahlenformat:", translated.Open("Interface/Base/EditLanguage.aspx?langid=" & first))

        For Each other In {SignInWith(second), browser}
            Assert.DoesNotContain("Sprachliste", other.Open("Interface/Base/Home.aspx"))
            Assert.DoesNotContain("Sprachen", other.Open("Interface/Base/Languages.aspx"))
            Assert.DoesNotContain("Kultur", other.Html)
            Assert.DoesNotContain("Zahlenformat:", other.Open("Interface/Base/EditLanguage.aspx?langid=" & first))
        Next
    End Sub
End Class
