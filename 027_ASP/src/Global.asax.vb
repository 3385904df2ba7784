Imports System.Web.SessionState
Namespace ASP
Public Class global_asax
    Inherits System.Web.HttpApplication

    ''' <summary>
    ''' Shared across every application instance, so all request threads update the Stats counters
    ''' under this one lock rather than under a lock on their own instance.
    ''' </summary>
    Private Shared ReadOnly StatsLock As New Object()

    ''' <summary>
    ''' Registers the assembly hooks and the unhandled-exception manager, configures remoting from
    ''' Web.config, and then calls into the SDK by reflection while holding the application-state
    ''' lock.
    ''' </summary>
    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the application is started
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf AssemblyResolveEventHandler
        AddHandler AppDomain.CurrentDomain.AssemblyLoad, AddressOf AssemblyLoadEventHandler
        RegisterUnhandledExceptionHandler()
        ' The second argument asks remoting to enforce security on the channels it configures.
        System.Runtime.Remoting.RemotingConfiguration.Configure(Server.MapPath("~/Web.config"), True)

        SyncLock Application
            ' Type.GetType returns Nothing for an unknown name, so a missing SDK type makes the
            ' InvokeMember call throw NullReferenceException here.
            Dim t As Type = Type.GetType("TCAdmin.SDK.Security.Encryption, TCAdmin.SDK")
            ' The encrypted result is discarded; only the call itself matters at startup.
            t.InvokeMember("EncryptString128Bit", Reflection.BindingFlags.InvokeMethod Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public, Nothing, Nothing, New Object() {System.Guid.NewGuid().ToString})

            t = Type.GetType("TCAdmin.SDK.Utility, TCAdmin.SDK")
            Dim isDebug As Boolean = t.InvokeMember("IsDebugEnabled", Reflection.BindingFlags.InvokeMethod Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public, Nothing, Nothing, Nothing)
            ' The web CPU monitor starts only when the SDK reports debug mode and the process runs
            ' on a Windows NT-family platform.
            If isDebug AndAlso Environment.OSVersion.Platform = PlatformID.Win32NT Then
                Dim t2 As Type = Type.GetType("TCAdmin.SDK.CpuMonitor, TCAdmin.SDK")
                t2.InvokeMember("StartWebInstance", Reflection.BindingFlags.InvokeMethod Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public, Nothing, Nothing, Nothing)
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Stops the CPU monitor instance stored in application state, if there is one, and then clears
    ''' its key.
    ''' </summary>
    Sub Application_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the application is ended

        If Not Application("__CpuMonitor") Is Nothing Then
            Dim t As Type = Type.GetType("TCAdmin.SDK.CpuMonitor, TCAdmin.SDK")
            ' Stop is an instance method, so the stored object is passed as the target of the
            ' call.
            t.InvokeMember("Stop", Reflection.BindingFlags.InvokeMethod Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public, Nothing, Application("__CpuMonitor"), Nothing)
            Application("__CpuMonitor") = Nothing
            Application.Remove("__CpuMonitor")
        End If

        RemoveHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf AssemblyResolveEventHandler
    End Sub

    Sub Application_BeginRequest(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires at the beginning of each request

        SyncLock StatsLock
            ' CurrentRequests is incremented here and decremented in Application_EndRequest, so it
            ' counts requests in progress; TotalRequests only grows.
            Monitor.Web.Base.Stats.CurrentRequests += 1
            Monitor.Web.Base.Stats.TotalRequests += 1
        End SyncLock

        Try
            ' Per-request logging runs only while a monitor object is stored under this key;
            ' otherwise the request is only counted.
            If Not Application("__CpuMonitor") Is Nothing Then
                Dim t As Type = Type.GetType("TCAdmin.SDK.CpuMonitor, TCAdmin.SDK")
                Dim usage As Double = t.InvokeMember("LastCpuUsage", Reflection.BindingFlags.GetProperty, Nothing, Application("__CpuMonitor"), Nothing)

                Dim logMgr As Type = Type.GetType("TCAdmin.SDK.LogManager, TCAdmin.SDK")
                Dim logtypes As Type = Type.GetType("TCAdmin.Interfaces.Logging.LogType, TCAdmin.Interfaces")

                Dim url As String = Request.RawUrl
                Dim formData As String = String.Empty
                For i As Integer = 0 To Request.Form.Keys.Count - 1
                    If Not String.IsNullOrEmpty(formData) Then
                        formData &= "&"
                    End If
                    ' Values of form keys that contain "Password" in any letter case are masked,
                    ' so the key "NewPassword" is logged as "NewPassword=*****".
                    formData &= String.Format("{0}={1}", Request.Form.Keys(i), If(InStr(Request.Form.Keys(i), "Password", CompareMethod.Text) = 0, Request.Form(i), "*****"))
                Next

                ' SOAP calls to .asmx services carry their arguments in the XML body, so the body
                ' is read and summarised for the log.
                If Request.RawUrl.IndexOf(".asmx") <> -1 Then
                    ' An array declared with upper bound Length-1 has Length elements, so an empty
                    ' body gives an empty array and an empty string that is skipped below.
                    Dim rawBytes As Byte() = New Byte(CInt(Request.InputStream.Length - 1)) {}
                    Request.InputStream.Read(rawBytes, 0, rawBytes.Length)
                    ' Rewinding the stream lets the web service handler read the body from the
                    ' start.
                    Request.InputStream.Position = 0
                    ' Encoding.Default uses the system's ANSI code page, not the encoding declared
                    ' in the XML.
                    Dim rawXml As String = Text.Encoding.Default.GetString(rawBytes)

                    If Not String.IsNullOrEmpty(rawXml) Then
                        Dim xmlDoc As Xml.XmlDocument = New Xml.XmlDocument
                        ' With no resolver, external DTDs and entities referenced by the posted
                        ' XML are not fetched.
                        xmlDoc.XmlResolver = Nothing
                        Dim mgr As Xml.XmlNamespaceManager = New Xml.XmlNamespaceManager(xmlDoc.NameTable)
                        xmlDoc.LoadXml(rawXml)

                        Dim envelope As Xml.XmlNode = xmlDoc.DocumentElement
                        ' Only prefixes the envelope itself declares are registered; if "soap" is
                        ' absent, the XPath below throws, the outer Catch handles it and no entry
                        ' is logged.
                        If Not envelope.Attributes("xmlns:soap") Is Nothing Then
                            mgr.AddNamespace("soap", envelope.Attributes("xmlns:soap").Value)
                        End If

                        If Not envelope.Attributes("xmlns:xsi") Is Nothing Then
                            mgr.AddNamespace("xsi", envelope.Attributes("xmlns:xsi").Value)
                        End If

                        If Not envelope.Attributes("xmlns:xsd") Is Nothing Then
                            mgr.AddNamespace("xsd", envelope.Attributes("xmlns:xsd").Value)
                        End If

                        Dim soapBody As Xml.XmlNode = xmlDoc.SelectSingleNode("/soap:Envelope/soap:Body", mgr)
                        If Not soapBody Is Nothing Then
                            Dim postBody As String = String.Empty
                            ' Each child of the Body is written as Name(arg,arg), so
                            ' <GetInfo><id>5</id><name>x</name></GetInfo> becomes "GetInfo(5,x)"
                            ' and an empty element becomes "GetInfo()".
                            For Each child As Xml.XmlNode In soapBody.ChildNodes
                                If Not String.IsNullOrEmpty(postBody) Then
                                    postBody &= "&"
                                End If

                                If child.HasChildNodes Then
                                    postBody &= String.Format("{0}(", child.Name)
                                    Dim childCount As Integer = 0
                                    For Each subChild As Xml.XmlNode In child.ChildNodes
                                        If childCount > 0 Then
                                            postBody &= ","
                                        End If
                                        ' InnerText flattens any nested elements of an argument
                                        ' into their concatenated text.
                                        postBody &= subChild.InnerText
                                        childCount += 1
                                    Next
                                    postBody &= ")"
                                Else
                                    postBody &= String.Format("{0}()", child.Name)
                                End If
                            Next
                            If String.IsNullOrEmpty(formData) Then
                                formData = postBody
                            Else
                                formData &= "&" & postBody
                            End If
                        ElseIf String.IsNullOrEmpty(formData) Then
                            ' When no soap:Body is found, the raw XML is logged as it is.
                            formData = rawXml
                        Else
                            formData &= "&" & rawXml
                        End If
                    End If
                End If

                If Not String.IsNullOrEmpty(formData) Then
                    ' The summary is appended as query text, so "/svc.asmx?op=a" with "x=1"
                    ' becomes "/svc.asmx?op=a&x=1".
                    If url.IndexOf("?") = -1 Then
                        url = String.Format("{0}?{1}", url, formData)
                    Else
                        url = String.Format("{0}&{1}", url, formData)
                    End If
                End If

                ' WriteToLog is looked up by its exact parameter types and invoked as a static
                ' method; the message reads hash, method, URL and CPU percentage separated by
                ' tabs, for example "12345<TAB>POST<TAB>/svc.asmx?x=1<TAB>3.5%".
                logMgr.GetMethod("WriteToLog", New Type() {GetType(String), GetType(String), GetType(Boolean), logtypes, GetType(String)}).Invoke(Nothing, New Object() {String.Format("BeginRequest({0})", Monitor.Web.Base.Stats.TotalRequests), String.Format("{3}{0}{4}{0}{1}{0}{2}%", vbTab, url, usage, Request.GetHashCode, Request.HttpMethod), True, 2, "webservice-performance"})
            End If
        Catch ex As Exception
            ' Failures here are written to the console and swallowed, so they do not fail the
            ' request.
            Console.WriteLine("----------- BeginRequest Error -----------")
            Console.WriteLine(ex.ToString())
            Console.WriteLine("------------------------------------------")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors Application_BeginRequest but logs only the URL and form fields, without reading the
    ''' request body, under the fixed title "EndRequest".
    ''' </summary>
    Sub Application_EndRequest(ByVal sender As Object, ByVal e As EventArgs)
        SyncLock StatsLock
            Monitor.Web.Base.Stats.CurrentRequests -= 1
        End SyncLock

        Try
            If Not Application("__CpuMonitor") Is Nothing Then
                Dim t As Type = Type.GetType("TCAdmin.SDK.CpuMonitor, TCAdmin.SDK")
                Dim usage As Double = t.InvokeMember("LastCpuUsage", Reflection.BindingFlags.GetProperty, Nothing, Application("__CpuMonitor"), Nothing)

                Dim logMgr As Type = Type.GetType("TCAdmin.SDK.LogManager, TCAdmin.SDK")
                Dim logtypes As Type = Type.GetType("TCAdmin.Interfaces.Logging.LogType, TCAdmin.Interfaces")

                Dim url As String = Request.RawUrl
                Dim formData As String = String.Empty
                For i As Integer = 0 To Request.Form.Keys.Count - 1
                    If Not String.IsNullOrEmpty(formData) Then
                        formData &= "&"
                    End If
                    formData &= String.Format("{0}={1}", Request.Form.Keys(i), If(InStr(Request.Form.Keys(i), "Password", CompareMethod.Text) = 0, Request.Form(i), "*****"))
                Next

                If Not String.IsNullOrEmpty(formData) Then
                    If url.IndexOf("?") = -1 Then
                        url = String.Format("{0}?{1}", url, formData)
                    Else
                        url = String.Format("{0}&{1}", url, formData)
                    End If
                End If

                logMgr.GetMethod("WriteToLog", New Type() {GetType(String), GetType(String), GetType(Boolean), logtypes, GetType(String)}).Invoke(Nothing, New Object() {"EndRequest", String.Format("{3}{0}{4}{0}{1}{0}{2}%", vbTab, url, usage, Request.GetHashCode, Request.HttpMethod), True, 2, "webservice-performance"})
            End If
        Catch ex As Exception
            Console.WriteLine("----------- EndRequest Error -----------")
            Console.WriteLine(ex.ToString())
            Console.WriteLine("------------------------------------------")
        End Try
    End Sub

    Sub Application_Error(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when an error occurs
        ' An object store that can't be read is shown by the error page that reads nothing from it
        ' (any other error by Web.config's customErrors).
        Dim storeError As Exception = Server.GetLastError()
        ' Walks the InnerException chain until it finds a StoreException or reaches the end; an
        ' HttpUnhandledException wrapping a StoreException is matched on the second step.
        Do Until storeError Is Nothing OrElse TypeOf storeError Is TCAdmin.SDK.Objects.StoreException
            storeError = storeError.InnerException
        Loop
        ' Errors with no StoreException in their chain are left for the default handling.
        If storeError Is Nothing Then Return
        ' Output already buffered is discarded, so the error page is rendered on an empty
        ' response.
        Response.Clear()
        Response.StatusCode = 500
        Server.Execute("~/Interface/Base/ErrorHandlerNoDatabase.aspx", False)
        ' Clearing the error stops ASP.NET from also applying its own error handling to this
        ' request.
        Server.ClearError()
    End Sub

    Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the session is started
    End Sub

    Sub Session_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the session ends
    End Sub

    Friend Shared Function AssemblyResolveEventHandler(ByVal sender As Object, _
        ByVal args As ResolveEventArgs) As Reflection.Assembly
        Dim asmName As String = args.Name.Split(","c)(0) & ".dll"
        Dim pluginPath As String = System.Configuration.ConfigurationManager.AppSettings("SolneZa.SharedPath")
        ' If that setting is absent, the DirectoryInfo constructor throws ArgumentNullException.
        Dim di As New IO.DirectoryInfo(pluginPath)
        If di.Exists Then
            For Each fi As IO.FileInfo In di.GetFiles(asmName)
                Dim aname As Reflection.AssemblyName = _
                    Reflection.AssemblyName.GetAssemblyName(fi.FullName)
                Dim newAssy As Reflection.Assembly = _
                    Reflection.Assembly.Load(aname)
                Return newAssy
            Next
        End If
        ' Returning Nothing lets the runtime report its usual load failure.
        Return Nothing
    End Function

    Friend Shared Sub AssemblyLoadEventHandler(ByVal sender As Object, _
        ByVal args As AssemblyLoadEventArgs)

    End Sub

    ''' <summary>
    ''' Registers the SDK's unhandled-exception manager through a static, parameterless Register
    ''' method found by reflection.
    ''' </summary>
    Private Sub RegisterUnhandledExceptionHandler()
        Dim mngr As Type = Type.GetType("TCAdmin.SDK.UnhandledExceptionManager, TCAdmin.SDK")
        mngr.InvokeMember("Register", Reflection.BindingFlags.InvokeMethod Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public, Nothing, Nothing, Nothing)
    End Sub

End Class
End Namespace
