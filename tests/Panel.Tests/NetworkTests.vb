''' <summary>J05: datacenters, private networks and virtual servers; J06: file servers.</summary>
<Collection("Site")>
Public Class NetworkTests
    Private ReadOnly Site As Site

    Public Sub New(site As Site)
        Me.Site = site
    End Sub

    Private Shared Function NewName(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Saves the create form of the page with the fields given; returns the id of the row named name in the list it goes back to.</summary>
    Private Shared Function Create(browser As Browser, page As String, list As String, key As String, name As String, ParamArray fields As String()) As String
        browser.Open(page)
        browser.Post("save", fields)
        Assert.EndsWith(list, browser.Url.AbsolutePath)
        Dim found = Regex.Match(browser.Html, key & "=(\d+)""[^>]*>" & name & "<")
        Assert.True(found.Success, name & " is not in the list")
        Return found.Groups(1).Value
    End Function

    ''' <summary>Saves the edit form of the page with the field changed; the list then shows the new value.</summary>
    Private Shared Sub Edit(browser As Browser, page As String, message As String, list As String, field As String, value As String)
        browser.Open(page)
        browser.Post("save", field, value)
        Assert.Contains(message, browser.Html)
        browser.Open(list)
        Assert.Contains(">" & value & "<", browser.Html)
    End Sub

    <Fact>
    Public Sub FileServersAreCreatedListedAndEdited()
        Dim browser = Site.SignIn()
        Dim name = NewName("Files")
        Dim id = Create(browser, "Interface/Base/CreateFileServer.aspx", "/Interface/Base/FileServers.aspx", "fileserverid", name,
            "TextBoxName", name, "TextBoxFtpIp", "127.0.0.1", "NumericTextBoxFtpPort", "2121", "TextBoxFtpUser", "files")
        Assert.Contains(">2121<", browser.Html)
        Edit(browser, "Interface/Base/EditFileServer.aspx?fileserverid=" & id, "The file server has been saved.", "Interface/Base/FileServers.aspx", "TextBoxName", name & " renamed")
    End Sub

    <Fact>
    Public Sub DatacentersVirtualServersAndPrivateNetworksAreCreatedListedEditedAndDeleted()
        Dim browser = Site.SignIn()
        Dim datacenter = NewName("Datacenter")
        Dim datacenterId = Create(browser, "Interface/Base/CreateDatacenter.aspx", "/Interface/Base/Datacenters.aspx", "datacenterid", datacenter,
            "TextBoxName", datacenter, "TextBoxLocation", "Frankfurt")
        Edit(browser, "Interface/Base/EditDatacenter.aspx?datacenterid=" & datacenterId, "The datacenter has been saved.", "Interface/Base/Datacenters.aspx", "TextBoxLocation", "Berlin " & datacenterId)

        ' A virtual server is made on a server, picked under the virtual servers list.
        Dim server = NewName("Host")
        Dim serverId = Create(browser, "Interface/Base/CreateServer.aspx", "/Interface/Base/Servers.aspx", "serverid", server,
            "TextBoxServerName", server, "TextBoxPrimaryIp", "127.0.0.1", "DropDownListOperatingSystem", "2")
        browser.Open("Interface/Base/VirtualServers.aspx")
        Dim target = Regex.Match(browser.Html, "__doPostBack\(&#39;([^&]*LinkButtonNew)&#39;").Groups(1).Value
        browser.Post("__VIEWSTATE", "AdvancedDropDownList1", serverId, "__EVENTTARGET", target)
        Dim virtualServer = NewName("Virtual")
        browser.Post("save", "TextBoxServerName", virtualServer, "DropDownListDatacenter", datacenterId, "NumericTextBoxMemory", "512")
        Assert.EndsWith("/Interface/Base/VirtualServers.aspx", browser.Url.AbsolutePath)
        Dim id = Regex.Match(browser.Html, "virtualserverid=(\d+)""[^>]*>" & virtualServer & "<").Groups(1).Value
        Edit(browser, "Interface/Base/EditVirtualServer.aspx?virtualserverid=" & id, "The virtual server has been saved.", "Interface/Base/VirtualServers.aspx", "TextBoxServerName", virtualServer & " renamed")
        browser.Open("Interface/Base/EditVirtualServer.aspx?virtualserverid=" & id)
        Assert.Contains("<option selected=""selected"" value=""" & datacenterId & """>", browser.Html)
        ' Saved with no owner picked, it has none.
        Assert.Contains("<option selected=""selected"" value=""0""></option>", browser.Html)

        Dim network = NewName("Network")
        id = Create(browser, "Interface/Base/CreatePrivateNetwork.aspx", "/Interface/Base/PrivateNetworks.aspx", "privatenetworkid", network, "TextBoxName", network)
        Edit(browser, "Interface/Base/EditPrivateNetwork.aspx?privatenetworkid=" & id, "The private network has been saved.", "Interface/Base/PrivateNetworks.aspx", "TextBoxName", network & " renamed")
        browser.Open("Interface/Base/EditPrivateNetwork.aspx?privatenetworkid=" & id)
        browser.Post("delete")
        Assert.EndsWith("/Interface/Base/PrivateNetworks.aspx", browser.Url.AbsolutePath)
        Assert.DoesNotContain(network, browser.Html)
    End Sub

    <Fact>
    Public Sub ADatacenterWithoutNameAndLocationIsRefusedWithThePagesMessages()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CreateDatacenter.aspx")
        browser.Post("save", "TextBoxName", "", "TextBoxLocation", "  ", "TextBoxCustomField1", "refused")
        Assert.EndsWith("/Interface/Base/CreateDatacenter.aspx", browser.Url.AbsolutePath)
        Assert.Contains("The datacenter's name is required.", browser.Html)
        Assert.Contains("The datacenter's location is required.", browser.Html)
        browser.Open("Interface/Base/Datacenters.aspx")
        Assert.DoesNotContain("refused", browser.Html)
    End Sub

    <Fact>
    Public Sub AVirtualServerIsMadeOnlyOnAServerThatExists()
        Dim browser = Site.SignIn()
        browser.Open("Interface/Base/CreateVirtualServer.aspx?serverid=99999")
        Assert.DoesNotContain("TextBoxServerName", browser.Html)
    End Sub
End Class
