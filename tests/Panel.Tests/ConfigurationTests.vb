''' <summary>J24: the configuration wizard and the restart of the monitor.</summary>
<Collection("Site")>
Public Class ConfigurationTests
    Implements IClassFixture(Of MariaDb)

    Private ReadOnly Site As Site
    Private ReadOnly Db As MariaDb

    Public Sub New(site As Site, db As MariaDb)
        Me.Site = site
        Me.Db = db
    End Sub

    <Fact>
    Public Sub TheWizardRunsToItsEndForARemoteServer()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Configuration/Default.aspx")
        browser.Post("ButtonNext", "ServerType", "RadioButtonRemoteServer")
        ' The master's configuration file gives the database.
        browser.PostFile("ButtonNext", "FileUploadConfigFile", "Monitor.config", "<Values><Value Name=""DBMS"">SqLite</Value><Value Name=""DatabaseFile"">master.db</Value></Values>")
        Assert.Contains("value=""master.db""", browser.Html)
        browser.Post("ButtonNext")
        Assert.Contains("Enter the standard port.", browser.Post("ButtonNext"))
        browser.Post("ButtonNext", "NumericTextBoxStandardPort", "8880", "NumericTextBoxSecurePort", "8881")
        browser.Post("ButtonNext", "CheckBoxDisableScripting", "on")
        Assert.Contains("The monitor has been restarted.", browser.Post("ButtonFinish", "Restart", "RadioButtonRestartMonitor"))

        ' The wizard opens again on what was saved.
        Dim html = New Browser(Site.Address).Open("Interface/Configuration/Default.aspx")
        Assert.Contains("value=""RadioButtonRemoteServer"" checked=""checked""", html)
    End Sub

    <Fact>
    Public Sub TheDatabaseStepConnectsToMySql()
        Dim database = "w" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Db.Sql($"CREATE DATABASE {database}")
        Dim browser As New Browser(Site.Address)
        browser.Open("Interface/Configuration/Default.aspx")
        browser.Post("ButtonNext", "ServerType", "RadioButtonRemoteServer")
        browser.Post("ButtonNext")
        browser.Change("DropDownListDBMS", "MySql")
        Dim fields = {"TextBoxDatabaseServer", Db.Server, "TextBoxDatabaseServerUser", Db.User, "TextBoxDatabaseName", database}
        Assert.Contains("Could not connect to the database", browser.Post("ButtonNext", fields.Concat({"TextBoxDatabaseServerPassword", "wrong"}).ToArray()))
        Assert.Contains("NumericTextBoxStandardPort", browser.Post("ButtonNext", fields.Concat({"TextBoxDatabaseServerPassword", Db.Password}).ToArray()))
    End Sub

    <Fact>
    Public Sub TheLicenceOfAMasterServerIsRefused()
        Dim browser As New Browser(Site.Address)
        browser.Open("Interface/Configuration/Default.aspx")
        browser.Post("ButtonNext", "ServerType", "RadioButtonMasterServer")
        Assert.Contains("Enter the license key.", browser.Post("ButtonNext"))
        browser.Post("ButtonNext", "TextBoxLicenseKey", "ABCDE-FGHIJ-KLMNO-PQRST-UVWXY", "TextBoxLicenseName", "Ann Smith")
        Assert.Contains("The license was refused", browser.Html)
        Assert.Contains("TextBoxLicenseKey", browser.Html)
    End Sub
End Class
