Imports System.IO

''' <summary>J03: mass e-mail to chosen users, and the import of version-1 users that the tests make users with.</summary>
<Collection("Site")>
Public Class MassEmailTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>Imports the users of a version-1 export (name and e-mail each), selecting every row; returns the import's answer.</summary>
    Private Function Import(browser As Browser, ParamArray users As String()) As String
        Dim export = Path.Combine(Site.MailPickup, "..", Guid.NewGuid().ToString("N") & ".xml")
        Dim rows = Enumerable.Range(0, users.Length \ 2).Select(Function(i) $"<USERS><USER_ID>{i + 1}</USER_ID><USER_NAME>{users(2 * i)}</USER_NAME><FIRST_NAME>{users(2 * i)}</FIRST_NAME><EMAIL1>{users(2 * i + 1)}</EMAIL1></USERS>")
        File.WriteAllText(export, "<V1>" & String.Concat(rows) & "</V1>")
        browser.Open("Interface/Base/ImportV1Users.aspx")
        browser.Post("ButtonNext", "TextBoxV1DatabaseFile", Path.GetFullPath(export))
        File.Delete(export)
        Dim checks = Enumerable.Range(0, users.Length \ 2).SelectMany(Function(i) {$"r{i}$SelectCheckBox", "on"}).ToArray()
        Return browser.Post("ButtonImport", checks)
    End Function

    <Fact>
    Public Sub ImportSkipsUserNamesAlreadyTaken()
        Dim name = "v1" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim html = Import(Site.SignIn(), Site.User, "a@example.com", name, name & "@example.com")
        Assert.Contains($"Skipped {Site.User}: the user name is already taken.", html)
        Assert.Contains($"Imported {name}.", html)
    End Sub

    <Fact>
    Public Sub MassEmailToChosenUsersLandsInThePickupFolder()
        Dim name = "m" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim browser = Site.SignIn()
        Import(browser, name, name & "@example.com")

        browser.Open("Interface/Base/MassEmail.aspx")
        browser.Post("save", "DropDownListEmailType", "user")
        browser.Post("save", "TextBoxSubject", "Hello $[User.FirstName]", "TextBoxTextBody", "News for $[User.UserName].")
        Assert.Contains("InformationMessage", browser.Html)

        Dim mail As String = Nothing
        For attempt = 1 To 100
            mail = Directory.GetFiles(Site.MailPickup).Select(Function(f) File.ReadAllText(f)).FirstOrDefault(Function(m) m.Contains(name & "@example.com"))
            If mail IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotNull(mail)
        Assert.Contains($"Subject: Hello {name}", mail)
        Assert.Contains($"News for {name}.", mail)
    End Sub
End Class
