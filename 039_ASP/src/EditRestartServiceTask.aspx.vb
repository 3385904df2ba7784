' Serves ~/Interface/GameHosting/EditRestartServiceTask.aspx on top of
' Web.GameHosting.EditRestartServiceTask, with one RestartServiceTaskDetails user control in the
' master page's ContentPlaceHolderMain. The constructor fills shared fields once with the string
' resource and an eight-file dependency list. FrameworkInitialize, per instance, attaches the
' resource, builds the tree, adds a trailing literal to the page and registers the dependencies.
Namespace ASP

    ''' <summary>
    ''' Both session interfaces are implemented; IReadOnlySessionState makes session state readable
    ''' for this page but not saved back at the end of the request.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_gamehosting_editrestartservicetask_aspx
        Inherits Web.GameHosting.EditRestartServiceTask
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/EditRestartServiceTask.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 7 gives eight entries: the page, the master page and six user
                ' controls, including DateTime.ascx and Trigger.ascx, which this class never
                ' builds itself.
                Dim dependencies(7) As String
                dependencies(0) = "~/Interface/GameHosting/EditRestartServiceTask.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/GameHosting/UserControls/RestartServiceTaskDetails.ascx"
                dependencies(7) = "~/Interface/TaskScheduler/UserControls/Trigger.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' 30,000,000 seconds, about 347 days; set for every instance, not only the first.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False means Page_Load-style handlers are not found by name; the base class must wire its
        ''' events explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overloads ReadOnly Property ApplicationInstance() As Global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRestartServiceTaskDetails1() As interface_gamehosting_usercontrols_restartservicetaskdetails_ascx
            Dim ctrl As interface_gamehosting_usercontrols_restartservicetaskdetails_ascx = New interface_gamehosting_usercontrols_restartservicetaskdetails_ascx()
            Me.RestartServiceTaskDetails1 = ctrl
            ' InitializeAsUserControl ties the control to this page and runs its own
            ' initialisation before the ID is assigned.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "RestartServiceTaskDetails1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim details As interface_gamehosting_usercontrols_restartservicetaskdetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Whitespace literals around the details control, added in the order they render.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            details = Me.__BuildControlRestartServiceTaskDetails1()
            parser.AddParsedSubObject(details)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_editrestartservicetask_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 54
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Called before any content control is created, so a culture set by an override
            ' applies to everything the template builds.
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            ' After the template is registered, the whitespace that follows the Content block in
            ' markup is added as a literal directly to the page.
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            ' The string resource pointer is set before the tree is built, and the dependencies
            ' from the constructor are added last.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -167883224
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Delegates the request to the base page's life cycle unchanged.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
