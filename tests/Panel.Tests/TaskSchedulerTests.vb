''' <summary>J21: recurring tasks, run when due by the scheduler, and their runs in the task manager and the task log.</summary>
<Collection("Site")>
Public Class TaskSchedulerTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    ''' <summary>
    ''' Creates a recurring task of the trigger type with one action (a kind that runs on no server),
    ''' and the other fields given as pairs; the start is the form's (now) unless given.
    ''' </summary>
    Private Shared Sub CreateRecurringTask(browser As Browser, name As String, type As String, start As String, ParamArray fields As String())
        browser.Open("Interface/TaskScheduler/CreateRecurringTask.aspx")
        browser.Change("DropDownListType", type)
        browser.Post("ButtonApply", "DropDownListUserControls", "~/Interface/GameHosting/UserControls/ProcessSyncBillingInfo.ascx")
        Dim values As New List(Of String)(fields) From {"TextBoxName", name}
        If start IsNot Nothing Then values.AddRange({"DateTime" & {"OneTime", "Daily", "Weekly"}(CInt(type)) & "StartTime$DateTimePicker1", start})
        browser.Post("save", values.ToArray())
        Assert.EndsWith("/Interface/TaskScheduler/RecurringTasks.aspx", browser.Url.AbsolutePath)
    End Sub

    ''' <summary>The ids of the runs of the task of this name that the task manager lists, waiting up to half a minute for the first.</summary>
    Private Shared Function Runs(browser As Browser, name As String) As List(Of String)
        For attempt = 1 To 30
            browser.Open("Interface/TaskScheduler/TaskManager.aspx")
            Dim found = Regex.Matches(browser.Html, "href=""#(\d+)""[^>]*>" & name & "</a>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
            If found.Count > 0 Then Return found
            Threading.Thread.Sleep(1000)
        Next
        Return New List(Of String)()
    End Function

    <Fact>
    Public Sub ARecurringTaskDueNowRunsAndShowsInTheTaskLog()
        Dim browser = Site.SignIn()
        Dim name = "Sync " & Guid.NewGuid().ToString("N")
        CreateRecurringTask(browser, name, "0", Nothing)
        Assert.Contains(">" & name & "<", browser.Html)

        Dim taskIds = Runs(browser, name)
        Assert.Single(taskIds)
        browser.Open("Interface/TaskScheduler/TaskLog.aspx?taskid=" & taskIds(0))
        Assert.Contains(">" & name & "<", browser.Html)
        Assert.Contains(">Sync Billing Info<", browser.Html)
        Assert.Contains("Recorded: no agent on this machine carries out Sync Billing Info.", browser.Html)
        browser.Open("Interface/TaskScheduler/TaskStatusPopup.aspx?taskid=" & taskIds(0))
        Assert.Contains("The task has completed.", browser.Html)
        Assert.Contains("title=""100%""", browser.Html)
    End Sub

    <Fact>
    Public Sub ADueRecurringTaskRunsOnceAndIsDueAgainAtItsNextTime()
        Dim browser = Site.SignIn()
        Dim name = "Daily " & Guid.NewGuid().ToString("N")
        ' Daily from yesterday, an hour from now: due (it has not run), then not again until tomorrow's time.
        Dim start = Date.Now.AddDays(-1).AddHours(1).ToString("yyyy-MM-dd HH:mm")
        CreateRecurringTask(browser, name, "1", start)
        Assert.Single(Runs(browser, name))
        Threading.Thread.Sleep(12000)
        Assert.Single(Runs(browser, name))
        browser.Open("Interface/TaskScheduler/RecurringTasks.aspx")
        Dim row = Regex.Match(browser.Html, ">" & name & "<.*?</tr>", RegexOptions.Singleline).Value
        Dim nextRun = Date.ParseExact(start, "yyyy-MM-dd HH:mm", Globalization.CultureInfo.InvariantCulture).AddDays(1).ToUniversalTime()
        Assert.Contains(nextRun.ToString("MM/dd/yyyy HH:mm", Globalization.CultureInfo.InvariantCulture), row)
    End Sub

    <Fact>
    Public Sub ADisabledTaskAndOneWhoseDayHasNotComeDoNotRun()
        Dim browser = Site.SignIn()
        Dim off = "Off " & Guid.NewGuid().ToString("N"), weekly = "Weekly " & Guid.NewGuid().ToString("N")
        CreateRecurringTask(browser, off, "0", Nothing, "CheckBoxEnabled", Nothing)
        ' Weekly from now, on tomorrow's day only.
        Dim start = Date.Now.ToString("yyyy-MM-dd HH:mm")
        Dim tomorrow = Date.Now.AddDays(1)
        CreateRecurringTask(browser, weekly, "2", start, "PlaceHolderWeeklyDays_" & (1 << CInt(tomorrow.DayOfWeek)), "on")
        Threading.Thread.Sleep(8000)
        browser.Open("Interface/TaskScheduler/TaskManager.aspx")
        Assert.DoesNotContain(">" & off & "<", browser.Html)
        Assert.DoesNotContain(">" & weekly & "<", browser.Html)
        browser.Open("Interface/TaskScheduler/RecurringTasks.aspx")
        Dim row = Regex.Match(browser.Html, ">" & weekly & "<.*?</tr>", RegexOptions.Singleline).Value
        Dim nextRun = Date.ParseExact(start, "yyyy-MM-dd HH:mm", Globalization.CultureInfo.InvariantCulture).AddDays(1).ToUniversalTime()
        Assert.Contains(nextRun.ToString("MM/dd/yyyy HH:mm", Globalization.CultureInfo.InvariantCulture), row)
    End Sub

    <Fact>
    Public Sub ARecurringTaskWithoutANameIsRefused()
        Dim browser = Site.SignIn()
        browser.Open("Interface/TaskScheduler/CreateRecurringTask.aspx")
        browser.Post("save", "TextBoxName", "")
        Assert.EndsWith("/Interface/TaskScheduler/CreateRecurringTask.aspx", browser.Url.AbsolutePath)
        Assert.Contains("The recurring task's name is required.", browser.Html)
    End Sub
End Class
