Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>J08: system settings, the licence and check for updates.</summary>
<Collection("Site")>
Public Class SettingsTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub CompanySettingsAreKeptAndUpdatesCanNotBeChecked()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/GeneralSettings.aspx")
        Assert.Contains("<td><a href=""CompanyInfo.aspx"">Company Info</a></td>", browser.Html)
        browser.Open("Interface/Base/CompanyInfo.aspx")
        browser.Post("save", "TextBoxCompanyName", "Acme Hosting", "TextBoxControlPanelUrl", "")
        Assert.Contains("The control panel url is required.", browser.Html)
        browser.Post("save", "TextBoxCompanyName", "Acme Hosting", "TextBoxControlPanelUrl", "http://panel.example.com/", "TextBoxSignature", "Regards, Acme")
        Assert.Contains("The company information has been saved.", browser.Html)

        browser.Open("Interface/Base/CompanyInfo.aspx")
        Assert.Matches("value=""Acme Hosting""[^>]*TextBoxCompanyName""", browser.Html)
        Assert.Matches("value=""http://panel.example.com/""[^>]*TextBoxControlPanelUrl""", browser.Html)
        Assert.Matches("TextBoxSignature""[^>]*>\s*Regards, Acme</textarea>", browser.Html)

        browser.Open("Interface/Base/CheckUpdates.aspx")
        Assert.Contains("The update server could not be reached.", browser.Html)
    End Sub

    <Fact>
    Public Sub APasswordBreakingThePasswordRulesIsRefused()
        Dim browser = Site.SignIn()
        Dim name = "rita" & Guid.NewGuid().ToString("N").Substring(0, 8)
        browser.Open("Interface/Base/CreateRole.aspx")
        browser.Post("save", "TextBoxRoleName", "Rules " & name)
        browser.Open("Interface/Base/SecuritySettings.aspx")
        Try
            browser.Post("save", "NumericTextBoxMinPasswordLength", "10", "CheckBoxEnforcePasswordRulesUsers", "on")
            browser.Open("Interface/Base/CreateUser.aspx")
            browser.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "abc")
            Assert.EndsWith("/Interface/Base/CreateUser.aspx", browser.Url.AbsolutePath)
            Assert.Contains("The password must be at least 10 characters long.", browser.Html)
        Finally
            browser.Open("Interface/Base/SecuritySettings.aspx")
            browser.Post("save", "NumericTextBoxMinPasswordLength", "", "CheckBoxEnforcePasswordRulesUsers", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub TheLicenceIsRefusedWhateverIsEntered()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/About.aspx")
        Assert.Contains(">Not licensed<", browser.Html)
        browser.Post("ButtonSaveLicense", "TextBoxKey", "ABCDE-FGHIJ-KLMNO-PQRST-UVWXY", "TextBoxLabelLicensedTo", "", "TextBoxLabelLicensedToCompany", "Acme")
        Assert.Contains("The name is required.", browser.Html)
        browser.Post("ButtonSaveLicense", "TextBoxKey", "ABCDE-FGHIJ-KLMNO-PQRST-UVWXY", "TextBoxLabelLicensedTo", "Jo Smith", "TextBoxLabelLicensedToCompany", "Acme")
        Assert.Contains("The license was refused", browser.Html)
        browser.Open("Interface/Base/About.aspx")
        Assert.Contains(">Not licensed<", browser.Html)
        Assert.Contains("ButtonSaveLicense", browser.Html)
    End Sub

    <Fact>
    Public Sub TheCaptchaShowsOnTheLoginPageOnceTurnedOn()
        Dim browser = Site.SignIn()
        Dim visitor As New Browser(Site.Address)
        visitor.Open("Interface/Base/Login.aspx")
        Assert.DoesNotContain("TextBoxBuiltInCaptchaCode", visitor.Html)
        browser.Open("Interface/Base/SecuritySettings.aspx")
        Try
            browser.Post("save", "Captcha", "RadioButtonEnableBuiltInCaptcha")
            Assert.Contains("The security settings have been saved.", browser.Html)
            visitor.Open("Interface/Base/Login.aspx")
            Assert.Contains("TextBoxBuiltInCaptchaCode", visitor.Html)
            Assert.Contains("<img src=""data:image/png;base64,", visitor.Html)
        Finally
            ' The other tests sign in without a code.
            browser.Open("Interface/Base/SecuritySettings.aspx")
            browser.Post("save", "Captcha", "RadioButtonDisabled")
        End Try
        visitor.Open("Interface/Base/Login.aspx")
        Assert.DoesNotContain("TextBoxBuiltInCaptchaCode", visitor.Html)
    End Sub
End Class

''' <summary>The site started without the pickup folder, so that its mail goes out by SMTP.</summary>
Public Class SiteWithoutPickup
    Inherits Site

    Public Sub New()
        MyBase.New(False)
    End Sub
End Class

''' <summary>J08: mail goes out with the mail server settings, to an SMTP listener of the test on a free loopback port.</summary>
Public Class MailServerSettingsTests
    Implements IClassFixture(Of SiteWithoutPickup)

    Private ReadOnly Site As Site

    Public Sub New(site As SiteWithoutPickup)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub TheTestMailGoesOutWithTheSavedSettings()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Try
            Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port.ToString()
            Dim received = Task.Run(Function() Receive(listener))
            Dim browser = Site.SignIn()
            browser.Open("Interface/Base/MailServerSettings.aspx")
            browser.Post("save", "CheckBoxUseDefault", Nothing)
            Assert.Contains("The mail server's IP or hostname is required.", browser.Html)
            browser.Post("save", "CheckBoxUseDefault", Nothing, "TextBoxMailServer", "127.0.0.1", "NumericTextBoxPort", port, "TextBoxFromEmail", "panel@example.com", "TextBoxFromName", "Acme Panel")
            Assert.Contains("The mail server settings have been saved.", browser.Html)

            browser.Post("ButtonTest", "TextBoxSendTestTo", "someone@example.com")
            Assert.Contains("The test e-mail has been sent to someone@example.com.", browser.Html)
            Assert.True(received.Wait(TimeSpan.FromSeconds(30)), "no mail arrived")
            Assert.Contains("RCPT TO:<someone@example.com>", received.Result)
            Assert.Contains("From: ""Acme Panel"" <panel@example.com>", received.Result)
        Finally
            listener.Stop()
        End Try
    End Sub

    ''' <summary>Takes one SMTP session: accepts every command and returns what the client sent.</summary>
    Private Shared Function Receive(listener As TcpListener) As String
        Using client = listener.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
            Dim session As New Text.StringBuilder()
            writer.WriteLine("220 localhost")
            Dim inData = False
            Do
                Dim line = reader.ReadLine()
                If line Is Nothing Then Exit Do
                session.AppendLine(line)
                If inData Then
                    If line = "." Then inData = False : writer.WriteLine("250 OK")
                ElseIf line.StartsWith("DATA", StringComparison.OrdinalIgnoreCase) Then
                    inData = True : writer.WriteLine("354 Go on")
                ElseIf line.StartsWith("QUIT", StringComparison.OrdinalIgnoreCase) Then
                    writer.WriteLine("221 Bye")
                    Exit Do
                Else
                    writer.WriteLine("250 OK")
                End If
            Loop
            Return session.ToString()
        End Using
    End Function
End Class
