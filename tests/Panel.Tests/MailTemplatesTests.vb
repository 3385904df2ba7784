Imports System.IO

''' <summary>J11: mail templates, and the mails built from them.</summary>
<Collection("Site")>
Public Class MailTemplatesTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Makes a template through the list's New (based on none) and returns its id, from its row link.</summary>
    Friend Shared Function CreateTemplate(browser As Browser, name As String, subject As String, text As String) As String
        browser.Open("Interface/Base/MailTemplates.aspx")
        browser.PostBack("LinkButtonNew", "DropDownListBaseTemplates", "")
        browser.Post("save", "TextBoxTemplateName", name, "TextBoxSubject", subject, "TextBoxTextBody", text)
        Assert.EndsWith("/Interface/Base/MailTemplates.aspx", browser.Url.AbsolutePath)
        Dim found = Regex.Match(browser.Html, "templateid=(\d+)""[^>]*>" & name & "<")
        Assert.True(found.Success, name & " is not in the templates list")
        Return found.Groups(1).Value
    End Function

    <Fact>
    Public Sub TemplatesAreCreatedListedAndEdited()
        Dim browser = Site.SignIn()
        Dim name = "t" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateMailTemplate.aspx")
        browser.Post("save", "TextBoxSubject", "No name")
        Assert.Contains("The template's name is required.", browser.Html)
        browser.Open("Interface/Base/MailTemplates.aspx")
        Assert.DoesNotContain("No name", browser.Html)

        Dim id = CreateTemplate(browser, name, "Welcome", "Hello.")
        browser.Open("Interface/Base/EditMailTemplate.aspx?templateid=" & id)
        browser.Post("save", "TextBoxSubject", "")
        Assert.Contains("The template's subject is required.", browser.Html)
        browser.Post("save", "TextBoxSubject", "Welcome back", "TextBoxFromEmail", "panel@example.com", "CheckBoxEnabled", Nothing)
        Assert.Contains("The mail template has been saved.", browser.Html)
        browser.Open("Interface/Base/EditMailTemplate.aspx?templateid=" & id)
        Assert.Matches("<input[^>]*value=""Welcome back""[^>]*TextBoxSubject""", browser.Html)
        Assert.Matches("<input[^>]*value=""panel@example.com""[^>]*TextBoxFromEmail""", browser.Html)
        Assert.DoesNotMatch("<input[^>]*CheckBoxEnabled""[^>]*checked", browser.Html)
        ' The text body went back with the form unchanged, and is kept as it was.
        Assert.Matches("TextBoxTextBody""[^>]*>\r?\nHello\.</textarea>", browser.Html)

        ' A new template based on this one starts with its mail.
        browser.Open("Interface/Base/CreateMailTemplate.aspx?basetemplateid=" & id)
        Assert.Matches("<input[^>]*value=""Welcome back""[^>]*TextBoxSubject""", browser.Html)

        browser.Open("Interface/Base/EditMailTemplate.aspx?templateid=" & id)
        browser.Post("delete")
        Assert.EndsWith("/Interface/Base/MailTemplates.aspx", browser.Url.AbsolutePath)
        Assert.DoesNotContain(">" & name & "<", browser.Html)
    End Sub

    <Fact>
    Public Sub MailSentFromAnEditedTemplateCarriesTheEditedText()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CompanyInfo.aspx")
        browser.Post("save", "TextBoxControlPanelUrl", "http://panel.example.com/", "TextBoxSignature", "Regards, Acme")
        Dim name = "u" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", "Mail " & name)
        browser.Open("Interface/Base/CreateUser.aspx")
        browser.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name, "TextBoxPrimaryEmail", name & "@example.com")
        Dim userId = ImportsTests.StoredId(Site, "TCAdmin.SDK.Objects.User", "UserName", name)

        Dim id = CreateTemplate(browser, "Notice " & name, "Old subject", "Old text.")
        browser.Open("Interface/Base/EditMailTemplate.aspx?templateid=" & id)
        browser.Post("save", "TextBoxSubject", "News for $[User.UserName]", "TextBoxTextBody", "Edited text for $[User.Email].", "TextBoxCcEmails", "copy@example.com")

        browser.Open("Interface/Base/UserHome.aspx?userid=" & userId)
        browser.PostBack("LinkButtonSendEmail", "DropDownListEmailTemplates", id)
        Assert.Contains("The e-mail has been sent.", browser.Html)

        Dim mail = Directory.GetFiles(Site.MailPickup).Select(Function(f) File.ReadAllText(f)).FirstOrDefault(Function(m) m.Contains("To: " & name & "@example.com"))
        Assert.NotNull(mail)
        Assert.Contains("Subject: News for " & name, mail)
        Assert.Contains("Edited text for " & name & "@example.com.", mail)
        Assert.DoesNotContain("Old text.", mail)
        Assert.Contains("Cc: copy@example.com", mail)
        Assert.EndsWith("Regards, Acme", mail.TrimEnd())

        ' A disabled template is not offered.
        browser.Open("Interface/Base/EditMailTemplate.aspx?templateid=" & id)
        browser.Post("save", "CheckBoxEnabled", Nothing)
        browser.Open("Interface/Base/UserHome.aspx?userid=" & userId)
        Assert.DoesNotContain("Notice " & name, browser.Html)
    End Sub
End Class
