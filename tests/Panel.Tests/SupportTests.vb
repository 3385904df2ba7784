Imports System.IO
Imports System.Xml

''' <summary>J20: support tickets, a user's own and the staff's.</summary>
<Collection("Site")>
Public Class SupportTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>A user (with an e-mail address) whose role opens the user's ticket pages, signed in.</summary>
    Private Function SignInNewUser(admin As Browser, ByRef name As String) As Browser
        Dim role = "Ticket users " & Guid.NewGuid().ToString("N")
        admin.Open("Interface/Base/CreateRole.aspx")
        admin.Post("save", "TextBoxRoleName", role, "support:2", "on", "support:3", "on", "support:4", "on")
        name = "t" & Guid.NewGuid().ToString("N").Substring(0, 8)
        admin.Open("Interface/Base/CreateUser.aspx")
        Dim roleId = Regex.Match(admin.Html, "<option\b[^>]*value=""(\d+)"">" & role & "<").Groups(1).Value
        admin.Post("save", "TextBoxLabelUserName", name, "TextBoxPassword", "Secret-" & name, "DropDownListRole", roleId, "TextBoxPrimaryEmail", name & "@example.com")
        Dim user As New Browser(Site.Address)
        user.Open("Interface/Base/Login.aspx")
        user.Post("ButtonLogin", "TextBoxUserId", name, "TextBoxPassword", "Secret-" & name)
        Return user
    End Function

    ''' <summary>The user opens a ticket; returns its id.</summary>
    Private Shared Function OpenTicket(user As Browser, subject As String) As String
        user.Open("Interface/Support/CreateMySupportTicket.aspx")
        user.Post("save", "TextBoxSubject", subject, "TextBoxMessage", "It does not start.")
        Assert.EndsWith("/Interface/Support/MySupportTicket.aspx", user.Url.AbsolutePath)
        Return Regex.Match(user.Url.Query, "ticketid=(\d+)").Groups(1).Value
    End Function

    <Fact>
    Public Sub AUserOpensATicketAndTheAdministratorRepliesAssignsAndClosesIt()
        Dim admin = Site.SignIn()
        Dim department = "Billing " & Guid.NewGuid().ToString("N")
        admin.Open("Interface/Support/SupportSettings.aspx")
        admin.Post("ButtonApply", "TextBoxCategoryName", department)
        Dim name As String = Nothing
        Dim user = SignInNewUser(admin, name)
        Dim subject = "Server down " & Guid.NewGuid().ToString("N")
        user.Open("Interface/Support/CreateMySupportTicket.aspx")
        Dim departmentId = Regex.Match(user.Html, "<option\b[^>]*value=""(\d+)"">" & department & "<").Groups(1).Value
        user.Post("save", "DropDownListDepartment", departmentId, "TextBoxSubject", subject, "TextBoxMessage", "It does not start.")
        Dim ticket = "Interface/Support/SupportTicket.aspx?ticketid=" & Regex.Match(user.Url.Query, "ticketid=(\d+)").Groups(1).Value
        user.Open("Interface/Support/MySupportTickets.aspx")
        Assert.Contains(">" & subject & "<", user.Html)

        admin.Open("Interface/Support/SupportTickets.aspx")
        Assert.Contains(">" & subject & "<", admin.Html)
        admin.Open(ticket)
        Assert.Contains(department, admin.Html)
        admin.Post("save", "TextBoxMessage", "Restarted it for you.")
        Assert.Contains("The reply has been sent.", admin.Html)
        Dim adminId = Regex.Match(admin.Html, "<option\b[^>]*value=""(\d+)"">" & Site.User & "<").Groups(1).Value
        admin.Post("EditOptions", "UsersAssignedTo$AdvancedDropDownList1$AdvancedDropDownList1", adminId)
        admin.Open("Interface/Support/AssignedSupportTickets.aspx")
        Assert.Contains(">" & subject & "<", admin.Html)
        admin.Open(ticket)
        admin.Post("EditOptions", "DropDownListOptionsStatus", "3")
        Assert.Contains("The ticket has been saved.", admin.Html)
        admin.Open("Interface/Support/ClosedSupportTickets.aspx")
        Assert.Contains(">" & subject & "<", admin.Html)

        user.Open("Interface/Support/MySupportTicket.aspx?ticketid=" & Regex.Match(ticket, "\d+$").Value)
        Assert.Contains("Restarted it for you.", user.Html)
        Assert.Contains(">Closed<", user.Html)
        Dim mails = Directory.GetFiles(Site.MailPickup).Select(Function(f) File.ReadAllText(f)).Where(Function(m) m.Contains("To: " & name & "@example.com")).ToList()
        Assert.Contains(mails, Function(m) m.Contains("answered: " & subject) AndAlso m.Contains("Restarted it for you."))
        Assert.Contains(mails, Function(m) m.Contains("closed: " & subject))

        ' What was created and changed lasts over a restart.
        Site.Restart()
        admin = Site.SignIn()
        admin.Open("Interface/Support/ClosedSupportTickets.aspx")
        Assert.Contains(">" & subject & "<", admin.Html)
    End Sub

    <Fact>
    Public Sub AReplyMovesTheStatusAndAReplyToAClosedTicketReopensIt()
        Dim admin = Site.SignIn()
        Dim user = SignInNewUser(admin, Nothing)
        Dim subject = "No sound " & Guid.NewGuid().ToString("N")
        Dim id = OpenTicket(user, subject)
        admin.Open("Interface/Support/SupportTicket.aspx?ticketid=" & id)
        admin.Post("save", "TextBoxMessage", "Which game?")
        user.Open("Interface/Support/MySupportTicket.aspx?ticketid=" & id)
        Assert.Contains(">Answered<", user.Html)
        user.Post("save", "TextBoxMessage", "The first one.")
        Assert.Contains(">CustomerReply<", user.Html)

        admin.Open("Interface/Support/SupportTicket.aspx?ticketid=" & id)
        admin.Post("EditOptions", "DropDownListOptionsStatus", "3")
        admin.Open("Interface/Support/SupportTickets.aspx")
        Assert.DoesNotContain(">" & subject & "<", admin.Html)
        user.Open("Interface/Support/MySupportTicket.aspx?ticketid=" & id)
        user.Post("save", "TextBoxMessage", "It is back.")
        Assert.Contains(">Open<", user.Html)
        admin.Open("Interface/Support/SupportTickets.aspx")
        Assert.Contains(">" & subject & "<", admin.Html)

        ' Another user's ticket is not shown to this one.
        Dim other = SignInNewUser(admin, Nothing)
        other.Open("Interface/Support/MySupportTicket.aspx?ticketid=" & id)
        Assert.DoesNotContain("It is back.", other.Html)
    End Sub

    <Fact>
    Public Sub TheAutoCloseTaskClosesATicketAnsweredLongerAgoThanTheSettingsSay()
        Dim admin = Site.SignIn()
        Dim user = SignInNewUser(admin, Nothing)
        Dim old = "Old " & Guid.NewGuid().ToString("N"), recent = "Recent " & Guid.NewGuid().ToString("N")
        Dim oldId = OpenTicket(user, old)
        For Each id In {oldId, OpenTicket(user, recent)}
            admin.Open("Interface/Support/SupportTicket.aspx?ticketid=" & id)
            admin.Post("save", "TextBoxMessage", "Done.")
        Next
        ' The staff answered the old ticket three days ago.
        Site.Restart(Sub(data)
                         Dim file = Path.Combine(data, "TCAdmin.Support.SDK.Objects.SupportTicket.xml")
                         Dim store As New XmlDocument()
                         store.Load(file)
                         store.SelectSingleNode("/Objects/Object[@Id='" & oldId & "']/Value[@Name='LastReplyOn']").InnerText = Date.UtcNow.AddDays(-3).ToString("o")
                         store.Save(file)
                     End Sub)
        admin = Site.SignIn()
        admin.Open("Interface/Support/SupportSettings.aspx")
        admin.Post("save", "NumericTextBoxAutoCloseTickets", "2")

        admin.Open("Interface/TaskScheduler/CreateRecurringTask.aspx")
        admin.Post("ButtonApply", "DropDownListUserControls", "~/Interface/Support/UserControls/ProcessAutoClose.ascx")
        admin.Post("save", "TextBoxName", "Auto close " & Guid.NewGuid().ToString("N"))
        For attempt = 1 To 30
            admin.Open("Interface/Support/ClosedSupportTickets.aspx")
            If admin.Html.Contains(">" & old & "<") Then Exit For
            Threading.Thread.Sleep(1000)
        Next
        Assert.Contains(">" & old & "<", admin.Html)
        Assert.DoesNotContain(">" & recent & "<", admin.Html)
    End Sub

    <Fact>
    Public Sub ATicketWithoutSubjectOrMessageIsRefused()
        Dim user = SignInNewUser(Site.SignIn(), Nothing)
        user.Open("Interface/Support/CreateMySupportTicket.aspx")
        user.Post("save", "TextBoxSubject", "", "TextBoxMessage", "")
        Assert.EndsWith("/Interface/Support/CreateMySupportTicket.aspx", user.Url.AbsolutePath)
        Assert.Contains("The subject is required.", user.Html)
        Assert.Contains("The message is required.", user.Html)
        user.Open("Interface/Support/MySupportTickets.aspx")
        Assert.DoesNotContain("ticketid=", user.Html)
    End Sub
End Class
