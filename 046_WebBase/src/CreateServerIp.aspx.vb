' Serves ~/Interface/Base/CreateServerIp.aspx by extending Web.Base.CreateServerIp with its markup
' and settings. The constructor caches a string resource and eight file dependencies in shared
' fields on first use. FrameworkInitialize then sets the master page, page ID and view-state
' options, and places one ServerIpDetails user control in Main.master's ContentPlaceHolderMain
' slot. The user controls are created through the page's build methods during initialization, not
' in the constructor.
Imports Web.Base
Namespace Global.ASP
    ''' <summary>
    ''' Session state is read-only for this handler, so requests from the same session can run side
    ''' by side.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_base_createserverip_aspx
        Inherits Global.Web.Base.CreateServerIp
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' All instances share these fields. The flag makes sure the resource and dependency list
        ''' are built only once.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/CreateServerIp.aspx"
            ' Instances after the first skip this block and use the cached resource and
            ' dependencies.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' A bound of 7 gives eight entries, indices 0 through 7.
                Dim dependencies(7) As String
                dependencies(0) = "~/Interface/Base/CreateServerIp.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                ' The list also names user controls that this page does not create directly, so a
                ' change to any of them still marks the page out of date.
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(6) = "~/Interface/Base/UserControls/ServerIpDetails.ascx"
                dependencies(7) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The timeout is in seconds: 30,000,000 seconds is roughly 347 days. It is reset on
            ' every construction.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Hides the inherited Profile with a typed view. It throws if the configured profile is
        ''' not a DefaultProfile.
        ''' </summary>
        Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Event handlers are not wired by naming convention, so the base class must attach them
        ''' explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Casts the application object and fails if it is not global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlServerIpDetails1() As interface_base_usercontrols_serveripdetails_ascx
            Dim ctrl As interface_base_usercontrols_serveripdetails_ascx = New interface_base_usercontrols_serveripdetails_ascx()
            ' Assigning the inherited field gives the base class its reference to the details
            ' control.
            Me.ServerIpDetails1 = ctrl
            ' InitializeAsUserControl binds the control to this page before it receives its ID.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "ServerIpDetails1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills ContentPlaceHolderMain: leading whitespace, then the details control, then a line
        ''' break.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim serverIpDetails As interface_base_usercontrols_serveripdetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            serverIpDetails = Me.__BuildControlServerIpDetails1()
            parser.AddParsedSubObject(serverIpDetails)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createserverip_aspx)
            __ctrl.Title = ""
            ' Set during FrameworkInitialize, which is before PreInit, the last point where a
            ' master page can be assigned.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' PageId is a property of the base class, and this page passes it 22.
            __ctrl.PageId = 22
            ' View state for this page is always encrypted.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The name ContentPlaceHolderMain has to match a placeholder in Main.master.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Gives this instance the string resource shared from the constructor.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Changes to any of the eight listed files invalidate this page.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' A constant type identifier used in view-state validation. If it changes, earlier posted
        ''' view state is rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 649151805
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
