''' <summary>J08's database parts: the conversion to MySQL, the version-1 import from MySQL (a MariaDB server of the tests' own) and the remote database connection.</summary>
<Collection("Site")>
Public Class DatabaseTests
    Implements IClassFixture(Of MariaDb)

    Private ReadOnly Site As Site
    Private ReadOnly Db As MariaDb

    Public Sub New(site As Site, db As MariaDb)
        Me.Site = site
        Me.Db = db
    End Sub

    ''' <summary>A new database holding a version-1 USERS table with the rows given (values in SQL).</summary>
    Private Function NewV1Database(ParamArray rows As String()) As String
        Dim database = "v" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Db.Sql($"CREATE DATABASE {database}; CREATE TABLE {database}.USERS (USER_ID INT PRIMARY KEY, USER_NAME VARCHAR(50), PASSWORD VARCHAR(50), FIRST_NAME VARCHAR(50), " &
               $"LAST_NAME VARCHAR(50), EMAIL1 VARCHAR(100), BILLING_ID VARCHAR(50), PARENT_ID INT NULL); INSERT INTO {database}.USERS VALUES {String.Join(", ", rows)};")
        Return database
    End Function

    ''' <summary>Imports the main users of the version-1 database from MariaDB with their sub users; returns the import's answer.</summary>
    Private Function ImportFromMariaDb(browser As Browser, database As String, mainUsers As Integer) As String
        browser.Open("Interface/Base/ImportV1Users.aspx")
        browser.Change("DropDownListV1DBMS", "MYSQL")
        browser.Post("ButtonNext", "TextBoxMySqlServer", Db.Server, "TextBoxMySqlUser", Db.User, "TextBoxMySqlPassword", Db.Password, "TextBoxMySqlDatabase", database)
        Dim checks = Enumerable.Range(0, mainUsers).SelectMany(Function(i) {$"r{i}$SelectCheckBox", "on"})
        Return browser.Post("ButtonImport", checks.Concat({"CheckBoxImportSubUsers", "on"}).ToArray())
    End Function

    <Fact>
    Public Sub ImportV1UsersReadsItsUsersFromMariaDb()
        Dim name = "m" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim database = NewV1Database($"(1, '{name}', 'secret1', 'Main', 'User', '{name}@example.com', 'B1', NULL)",
                                     $"(2, '{name}s', 'secret2', 'Sub', 'User', '{name}s@example.com', NULL, 1)")
        Dim html = ImportFromMariaDb(Site.SignIn(), database, 1)
        ' One line a user: the message draws the <br/> between them.
        Assert.Contains($"Imported {name}.<br/>Imported {name}s.<br/>", html)

        Dim browser As New Browser(Site.Address)
        browser.Open("Interface/Base/Login.aspx")
        browser.Post("ButtonLogin", "TextBoxUserId", name & "s", "TextBoxPassword", "secret2")
        Assert.DoesNotContain("Login.aspx", browser.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub ConvertingToMySqlCopiesTheUsersIntoMariaDb()
        Dim name = "c" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim browser = Site.SignIn()
        ImportFromMariaDb(browser, NewV1Database($"(1, '{name}', 'secret', 'Dan', 'O''Brien', '{name}@example.com', NULL, NULL)"), 1)
        Dim database = "p" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Db.Sql($"CREATE DATABASE {database}")

        browser.Open("Interface/Base/Tools.aspx")
        browser.Post("save", "TextBoxMySqlServer", Db.Server, "TextBoxMySqlUser", Db.User, "TextBoxMySqlPassword", "wrong", "TextBoxMySqlDatabase", database)
        Assert.Contains("Access denied", browser.Html)
        ' A conversion goes on to the configuration utility; a second one replaces the tables of the first.
        For attempt = 1 To 2
            browser.Open("Interface/Base/Tools.aspx")
            browser.Post("save", "TextBoxMySqlServer", Db.Server, "TextBoxMySqlUser", Db.User, "TextBoxMySqlPassword", Db.Password, "TextBoxMySqlDatabase", database)
            Assert.EndsWith("/Interface/Configuration/Default.aspx", browser.Url.AbsolutePath)
        Next
        Dim users = Db.Sql("SELECT UserName, LastName, UserType FROM `TCAdmin.SDK.Objects.User` ORDER BY Id", database).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal($"{Site.User}{vbTab}NULL{vbTab}Admin", users.First())
        Assert.Single(users, $"{name}{vbTab}O'Brien{vbTab}User")
    End Sub

    <Fact>
    Public Sub RemoteDbConnectionRequiresItsFieldsWhileEnabledAndKeepsThemOverARestart()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/RemoteDbConnection.aspx")
        browser.Post("save", "TextBoxServer", "", "TextBoxUser", "panel", "TextBoxPassword", "secret", "TextBoxDatabase", "panel")
        Assert.Contains("The database server is required.", browser.Html)
        Assert.DoesNotContain("InformationMessage", browser.Html)
        browser.Post("save", "CheckBoxEnable", Nothing, "TextBoxServer", "", "TextBoxUser", "", "TextBoxPassword", "", "TextBoxDatabase", "")
        Assert.Contains("InformationMessage", browser.Html)
        browser.Post("save", "CheckBoxEnable", "on", "TextBoxServer", "db.example:3306", "TextBoxUser", "panel", "TextBoxPassword", "secret", "TextBoxDatabase", "paneldb")
        Assert.Contains("InformationMessage", browser.Html)

        Site.Restart()
        Dim html = Site.SignIn().Open("Interface/Base/RemoteDbConnection.aspx")
        Assert.Matches("<input [^>]*value=""db.example:3306""[^>]*TextBoxServer", html)
        Assert.Matches("<input [^>]*value=""paneldb""[^>]*TextBoxDatabase", html)
        Assert.Matches("CheckBoxEnable"" type=""checkbox""[^>]*checked", html)
    End Sub
End Class
