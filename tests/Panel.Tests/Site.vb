Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' The program, started the README's way (./start.sh, after ./build.sh) on a free loopback port with
''' a fresh data folder and a first administrator, shared by all the tests; stopped at the end.
''' </summary>
Public Class Site
    Implements IDisposable

    Public ReadOnly User As String = "admin"
    Public ReadOnly Password As String = Guid.NewGuid().ToString("N")
    Public ReadOnly MailPickup As String = NewFolder()
    ''' <summary>The folder of the servers' disks (PANEL_SERVERS): server n's disk is its folder n.</summary>
    Public ReadOnly Servers As String = NewFolder()
    Public ReadOnly Address As Uri
    ''' <summary>The data folder (PANEL_DATA) of the object store.</summary>
    Public ReadOnly Data As String = NewFolder()
    Private ReadOnly Root As DirectoryInfo = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
    Private ReadOnly Port As Integer
    Private ReadOnly Output As New StringBuilder()
    Private ReadOnly UsePickup As Boolean

    Public Sub New()
        Me.New(True)
    End Sub

    ''' <summary>Starts the site; without the pickup folder (usePickup False) its mail goes out by SMTP.</summary>
    Protected Sub New(usePickup As Boolean)
        Me.UsePickup = usePickup
        Do Until File.Exists(Path.Combine(Root.FullName, "start.sh"))
            Root = Root.Parent
        Loop
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()

        ' start.sh prints the address once the program listens; wait for that line.
        Dim start = Script("")
        Dim deadline = Date.Now.AddMinutes(10)
        Dim found As Match = Nothing
        Do
            SyncLock Output
                found = Regex.Match(Output.ToString(), "https?://[^\s""'<>]+")
            End SyncLock
            If found.Success OrElse Date.Now > deadline Then Exit Do
            If start.HasExited AndAlso deadline > Date.Now.AddSeconds(2) Then deadline = Date.Now.AddSeconds(2)
            Thread.Sleep(200)
        Loop
        If Not found.Success Then
            Dispose()
            Throw New InvalidOperationException("./start.sh printed no address:" & vbLf & Output.ToString())
        End If
        Address = New Uri(found.Value.TrimEnd("/"c) & "/")
    End Sub

    ''' <summary>Opens the login page in a new browser and signs in as the administrator, or with the password given.</summary>
    Public Function SignIn(Optional password As String = Nothing) As Browser
        Dim browser As New Browser(Address)
        browser.Open("Interface/Base/Login.aspx")
        browser.Post("ButtonLogin", "TextBoxUserId", User, "TextBoxPassword", If(password, Me.Password))
        Return browser
    End Function

    ''' <summary>Stops the program and starts it again, on the same port with the same data folder (given to whileStopped, run in between).</summary>
    Public Sub Restart(Optional whileStopped As Action(Of String) = Nothing)
        Script("stop").WaitForExit(60000)
        If whileStopped IsNot Nothing Then whileStopped(Data)
        Script("").WaitForExit(600000)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Script("stop").WaitForExit(60000)
        For Each folder In {Data, MailPickup, Servers}
            Try
                Directory.Delete(folder, True)
            Catch ex As IOException
            End Try
        Next
    End Sub

    ''' <summary>Runs ./start.sh with the argument and the site's settings; what it prints goes to Output.</summary>
    Private Function Script(argument As String) As Process
        Dim info As New ProcessStartInfo("bash", "./start.sh " & argument) With {
            .WorkingDirectory = Root.FullName, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.EnvironmentVariables("PANEL_PORT") = Port.ToString()
        info.EnvironmentVariables("PANEL_DATA") = Data
        info.EnvironmentVariables("PANEL_ADMIN_USER") = User
        info.EnvironmentVariables("PANEL_ADMIN_PASSWORD") = Password
        info.EnvironmentVariables("PANEL_SERVERS") = Servers
        If UsePickup Then info.EnvironmentVariables("PANEL_MAIL_PICKUP") = MailPickup
        Dim process As New Process With {.StartInfo = info}
        Dim print As DataReceivedEventHandler = Sub(sender, e)
                                                    SyncLock Output
                                                        Output.AppendLine(e.Data)
                                                    End SyncLock
                                                End Sub
        AddHandler process.OutputDataReceived, print
        AddHandler process.ErrorDataReceived, print
        process.Start()
        process.BeginOutputReadLine()
        process.BeginErrorReadLine()
        Return process
    End Function

    Private Shared Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "panel-tests-" & Guid.NewGuid().ToString("N"))).FullName
    End Function
End Class

<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class
