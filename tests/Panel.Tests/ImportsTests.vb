Imports System.IO

''' <summary>J17: the imports of version-1 game and voice services, from MariaDB and from an Access export.</summary>
<Collection("Site")>
Public Class ImportsTests
    Implements IClassFixture(Of MariaDb)

    Private ReadOnly Site As Site
    Private ReadOnly Db As MariaDb

    Public Sub New(site As Site, db As MariaDb)
        Me.Site = site
        Me.Db = db
    End Sub

    ''' <summary>Creates a server (Linux) with the primary IP given; returns its id, read from the store (the servers list shows a page at a time).</summary>
    Friend Shared Function NewServer(site As Site, browser As Browser, ip As String) As String
        Dim name = "Server " & Guid.NewGuid().ToString("N")
        browser.Open("Interface/Base/CreateServer.aspx")
        browser.Post("save", "TextBoxServerName", name, "TextBoxPrimaryIp", ip, "DropDownListOperatingSystem", "2")
        Return StoredId(site, "TCAdmin.SDK.Objects.Server", "Name", name)
    End Function

    ''' <summary>The id of the stored object of the class whose value of the name given is the one given.</summary>
    Friend Shared Function StoredId(site As Site, className As String, valueName As String, value As String) As String
        Dim stored = XDocument.Load(Path.Combine(site.Data, className & ".xml"))
        Return stored.Root.Elements("Object").Single(Function(o) o.Elements("Value").Any(Function(v) CStr(v.Attribute("Name")) = valueName AndAlso v.Value = value)).Attribute("Id").Value
    End Function

    ''' <summary>Goes through the import page's steps to its list of the services of version-1 server 7 (the database given as its form's fields).</summary>
    Friend Shared Function ListV1Services(browser As Browser, page As String, serverId As String, dbms As String, ParamArray source As String()) As String
        browser.Open("Interface/GameHosting/" & page)
        browser.Change("DropDownListV1DBMS", dbms)
        browser.Post("ButtonNext", source)
        Return browser.Post("ButtonNext", "DropDownListV2Server", serverId, "DropDownListV1Server", "7")
    End Function

    ''' <summary>
    ''' Imports a game service of the administrator at 127.0.0.1 and the port given onto the server,
    ''' from an Access export (an XML file) of a version-1 database; returns the new service's id.
    ''' </summary>
    Friend Shared Function ImportService(site As Site, browser As Browser, serverId As String, shortName As String, port As Integer) As String
        Dim export = Path.Combine(site.Data, "v1-" & Guid.NewGuid().ToString("N") & ".xml")
        File.WriteAllText(export, $"<V1><USERS><USER_ID>1</USER_ID><USER_NAME>{site.User}</USER_NAME></USERS><SERVERS><SERVER_ID>7</SERVER_ID><DISPLAY_NAME>Old</DISPLAY_NAME></SERVERS>" &
            $"<SERVICES><SERVICE_ID>1</SERVICE_ID><SERVER_ID>7</SERVER_ID><USER_ID>1</USER_ID><SHORTNAME>{shortName}</SHORTNAME><SERVER_IP>127.0.0.1</SERVER_IP><SERVER_PORT>{port}</SERVER_PORT><SLOTS>10</SLOTS></SERVICES></V1>")
        ListV1Services(browser, "ImportV1Services.aspx", serverId, "MSACCESS", "TextBoxV1DatabaseFile", export)
        Dim answer = Regex.Match(browser.Post("ButtonImport", "r0$SelectCheckBox", "on"), "Imported 1 as service (\d+)\.")
        Assert.True(answer.Success, browser.Html)
        Return answer.Groups(1).Value
    End Function

    <Fact>
    Public Sub GameServicesAreImportedFromMariaDbOnceAndListed()
        Dim browser = Site.SignIn()
        Dim game = "Imp" & Guid.NewGuid().ToString("N").Substring(0, 8)
        GamesTests.CreateGame(browser, game, "NumericTextBoxGamePort", "27015")
        Dim serverId = NewServer(Site, browser, "127.0.0.1")
        Dim database = "v" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Db.Sql($"CREATE DATABASE {database}; USE {database}; CREATE TABLE USERS (USER_ID INT PRIMARY KEY, USER_NAME VARCHAR(50), PASSWORD VARCHAR(50), PARENT_ID INT NULL); INSERT INTO USERS VALUES (1, '{database}', 'secret', NULL);" &
               "CREATE TABLE SERVERS (SERVER_ID INT PRIMARY KEY, DISPLAY_NAME VARCHAR(50)); INSERT INTO SERVERS VALUES (7, 'Old box'), (8, 'Other box');" &
               "CREATE TABLE SERVICES (SERVICE_ID INT PRIMARY KEY, SERVER_ID INT, USER_ID INT, SHORTNAME VARCHAR(50), SERVER_IP VARCHAR(50), SERVER_PORT INT, SLOTS INT, BILLING_ID VARCHAR(50));" &
               $"INSERT INTO SERVICES VALUES (1, 7, 1, '{game.ToLowerInvariant()}', '127.0.0.1', 27115, 12, 'B1'), (2, 7, 1, 'nosuchgame', '127.0.0.1', 27215, 8, NULL), (3, 8, 1, 'elsewhere', '127.0.0.1', 1, 1, NULL);")
        Dim mySql = {"TextBoxMySqlServer", Db.Server, "TextBoxMySqlUser", Db.User, "TextBoxMySqlPassword", Db.Password, "TextBoxMySqlDatabase", database}
        Dim html = ListV1Services(browser, "ImportV1Services.aspx", serverId, "MYSQL", mySql)
        Assert.Contains($"Import the user {database} first.", html)
        ' The owner comes with the users import, from the same database.
        browser.Open("Interface/Base/ImportV1Users.aspx")
        browser.Change("DropDownListV1DBMS", "MYSQL")
        browser.Post("ButtonNext", mySql)
        browser.Post("ButtonImport", "r0$SelectCheckBox", "on")
        html = ListV1Services(browser, "ImportV1Services.aspx", serverId, "MYSQL", "TextBoxMySqlServer", Db.Server, "TextBoxMySqlUser", Db.User, "TextBoxMySqlPassword", Db.Password, "TextBoxMySqlDatabase", database)
        Assert.Contains("No game has the short name nosuchgame.", html)
        Assert.DoesNotContain("elsewhere", html)

        ' Kept in the version-1 database, the service is offered again, but a second import skips it.
        browser.Post("ButtonImport", "r0$SelectCheckBox", "on", "CheckBoxDeleteFromV1", Nothing)
        Dim serviceId = Regex.Match(browser.Html, "Imported 1 as service (\d+)\.").Groups(1).Value
        Assert.NotEmpty(serviceId)
        Assert.Contains("A service already uses this IP address and port.", browser.Html)
        browser.Post("ButtonImport", "r0$SelectCheckBox", "on")
        Assert.Contains("Skipped 1: A service already uses this IP address and port.", browser.Html)
        Assert.Equal("2", Db.Sql("SELECT COUNT(*) FROM SERVICES WHERE SERVER_ID = 7", database).Trim())

        Site.Restart()
        browser = Site.SignIn()
        browser.Open("Interface/GameHosting/UserGameServers.aspx?userid=" & StoredId(Site, "TCAdmin.SDK.Objects.User", "UserName", database))
        Assert.Contains("serviceid=" & serviceId & """>27115<", browser.Html)
        ' With its version-1 billing id.
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & serviceId)
        Assert.Matches("<input[^>]*value=""B1""[^>]*TextBoxBillingId", browser.PostBack("LinkButtonSetBillingInfo"))
    End Sub

    <Fact>
    Public Sub VoiceServicesAreImportedFromMariaDbAndDeletedThere()
        ' A voice server record in the store (the site reads it when it starts again).
        Dim store = Path.Combine(Site.Data, "TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer.xml")
        Dim document = If(File.Exists(store), XDocument.Load(store), New XDocument(New XElement("Objects", New XAttribute("Class", "TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer"))))
        Dim recordId = document.Root.Elements("Object").Select(Function(o) CInt(o.Attribute("Id"))).DefaultIfEmpty(0).Max() + 1
        document.Root.Add(New XElement("Object", New XAttribute("Id", recordId), New XElement("Value", New XAttribute("Name", "Name"), "Voice " & recordId),
                                       New XElement("Value", New XAttribute("Name", "Hostname"), "127.0.0.1"), New XElement("Value", New XAttribute("Name", "Version"), "3")))
        document.Save(store)
        Site.Restart()
        Dim database = "t" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Db.Sql($"CREATE DATABASE {database}; USE {database}; CREATE TABLE USERS (USER_ID INT PRIMARY KEY, USER_NAME VARCHAR(50)); INSERT INTO USERS VALUES (1, '{Site.User}'), (2, 'nobody{database}');" &
               "CREATE TABLE VOICE_SERVERS (VOICE_SERVER_ID INT PRIMARY KEY, DISPLAY_NAME VARCHAR(50)); INSERT INTO VOICE_SERVERS VALUES (7, 'Old voice');" &
               "CREATE TABLE VOICE_SERVICES (VOICE_SERVER_ID INT, SERVER_PORT INT, USER_ID INT, SLOTS INT, BILLING_ID VARCHAR(50)); INSERT INTO VOICE_SERVICES VALUES (7, 9987, 1, 32, 'V1'), (7, 9988, 2, 8, NULL);")

        Dim browser = Site.SignIn()
        Dim html = ListV1Services(browser, "ImportV1TeamSpeakServices.aspx", recordId.ToString(), "MYSQL", "TextBoxMySqlServer", Db.Server, "TextBoxMySqlUser", Db.User, "TextBoxMySqlPassword", Db.Password, "TextBoxMySqlDatabase", database)
        Assert.Contains($"Import the user nobody{database} first.", html)
        browser.Post("ButtonImport", "r0$SelectCheckBox", "on", "r1$SelectCheckBox", "on")
        Assert.Matches("Imported 9987 as voice service \d+\.", browser.Html)
        Assert.Contains($"Skipped 9988: Import the user nobody{database} first.", browser.Html)
        Assert.Equal("9988", Db.Sql("SELECT SERVER_PORT FROM VOICE_SERVICES", database).Trim())
        ' Put back in the version-1 database, it is offered again, but the voice service kept over a restart has its port.
        Db.Sql("INSERT INTO VOICE_SERVICES VALUES (7, 9987, 1, 32, 'V1');", database)
        Site.Restart()
        html = ListV1Services(Site.SignIn(), "ImportV1TeamSpeakServices.aspx", recordId.ToString(), "MYSQL", "TextBoxMySqlServer", Db.Server, "TextBoxMySqlUser", Db.User,
                              "TextBoxMySqlPassword", Db.Password, "TextBoxMySqlDatabase", database)
        Assert.Contains("A voice service already uses this port.", html)
    End Sub
End Class
