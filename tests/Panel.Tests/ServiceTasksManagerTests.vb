''' <summary>J21: the tasks that a service's actions create, in the task manager, the task log and the status pop-up.</summary>
<Collection("Site")>
Public Class ServiceTasksManagerTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    <Fact>
    Public Sub AServiceStartedFromItsHomeIsACompletedTaskWithItsStepInTheTaskLog()
        Dim service = ServiceTasksTests.CreateService(Site)
        Dim browser = Site.SignIn()
        browser.Open("Interface/GameHosting/ServiceHome.aspx?serviceid=" & service.Id)
        browser.PostBack("LinkButtonStart")
        Assert.Contains(">Running<", browser.Html)

        browser.Open("Interface/TaskScheduler/TaskManager.aspx")
        ' The service chosen in the filter, and its server where there are several (the first is chosen at first).
        Dim filter As New List(Of String) From {"DropDownListServices", service.Id}
        If browser.Html.Contains("Servers1$AdvancedDropDownList1$AdvancedDropDownList1") Then
            filter.AddRange({"Servers1$AdvancedDropDownList1$AdvancedDropDownList1", IO.Directory.GetParent(IO.Path.GetDirectoryName(service.Folder)).Name})
        End If
        browser.PostBack("LinkButtonApply", filter.ToArray())
        Dim tasks = Regex.Matches(browser.Html, "href=""#(\d+)""[^>]*>Start [^<]*</a>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
        Assert.Single(tasks)
        browser.Open("Interface/TaskScheduler/TaskLog.aspx?taskid=" & tasks(0))
        Assert.Contains(">Start Service<", browser.Html)
        Assert.Contains(": start (Running).", browser.Html)
        browser.Open("Interface/TaskScheduler/TaskStatusPopup.aspx?taskid=" & tasks(0))
        Assert.Contains("The task has completed.", browser.Html)
        Assert.Contains("title=""100%""", browser.Html)
    End Sub
End Class
