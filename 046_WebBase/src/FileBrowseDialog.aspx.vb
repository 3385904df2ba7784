' Serves the dialog page ~/Interface/Base/FileBrowseDialog.aspx on top of
' Web.Base.FileBrowseDialog. On first construction it caches a string resource and four file
' dependencies in shared fields. FrameworkInitialize selects Dialog.master, marks the page as a
' dialog and builds the content. The content is one server file-system browser control set to
' file-selection mode.
Imports Web.Base
Namespace Global.ASP
    ''' <summary>
    ''' The page has read-only session access, so concurrent requests in one session are not
    ''' serialized.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_base_filebrowsedialog_aspx
        Inherits Global.Web.Base.FileBrowseDialog
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared across instances and filled by the first one: a guard flag, the string resource,
        ''' and the dependency list.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/FileBrowseDialog.aspx"
            ' The shared setup runs once, and later constructions reuse its results.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Upper bound 3 means four slots, indices 0 to 3.
                Dim dependencies(3) As String
                dependencies(0) = "~/Interface/Base/FileBrowseDialog.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
                dependencies(2) = "~/Interface/Base/UserControls/ObjectSelection/ServerFileSystemBrowser.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' 30,000,000 seconds is about 347 days. It is set on every construction.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Typed access to the request profile. It throws if the profile is not a DefaultProfile.
        ''' </summary>
        Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' Handlers are not bound by method name, so the base class must wire its own events.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The cast fails unless the application object is global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlServerFileSystemBrowser1() As interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx
            Dim ctrl As interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx = New interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx()
            ' Storing the browser in the inherited field lets the base class read its selection
            ' state.
            Me.ServerFileSystemBrowser1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "ServerFileSystemBrowser1"
            ' The mode is set after InitializeAsUserControl and the ID but before the control
            ' joins the tree, so it is in place when the control's own lifecycle starts.
            ctrl.BrowserMode = TCAdmin.SDK.Web.FileSystemBrowser.ServerBrowserMode.SelectFile
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim browser As interface_base_usercontrols_objectselection_serverfilesystembrowser_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            browser = Me.__BuildControlServerFileSystemBrowser1()
            parser.AddParsedSubObject(browser)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_filebrowsedialog_aspx)
            __ctrl.Title = ""
            ' This page uses Dialog.master rather than Main.master. It is assigned before PreInit,
            ' which is the latest point allowed.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
            ' IsDialog is a base-class property. This page sets it to True and, unlike the other
            ' master-page pages here, sets no PageId.
            __ctrl.IsDialog = True
            ' View state is always encrypted.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The placeholder name must exist in Dialog.master, or applying the master fails.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Links the string resource cached by the constructor to this instance.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' A change to any of the four listed files marks this page out of date.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' The type's constant identifier, used in view-state validation. Altering it invalidates
        ''' view state posted earlier.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 827476632
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
