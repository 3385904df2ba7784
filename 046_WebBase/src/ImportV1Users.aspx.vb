' Defines the ASP.NET page class for ~/Interface/Base/ImportV1Users.aspx, deriving from
' Web.Base.ImportV1Users1. On construction it sets its virtual path and, if no earlier instance
' has done so, loads the shared string resource and a four-file dependency list. During request
' processing, FrameworkInitialize applies the master page and page settings and registers a
' ContentPlaceHolderMain template. That template creates one import user control, stored in
' ImportV1Users1, and the method then attaches the dependencies. Session state is available
' read-only.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_importv1users_aspx
    Inherits Web.Base.ImportV1Users1
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Once set, this flag means the shared resource and dependency fields below are filled and are
    ''' not read again.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/ImportV1Users.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Bound 3 means four elements, indexes 0 to 3. Unlike the other pages, there is no tab
            ' toolbar dependency.
            Dim dependencies As String() = New String(3) {}
            dependencies(0) = "~/Interface/Base/ImportV1Users.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/ImportV1Users.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' Measured in seconds: 30,000,000 s is about 347 days, long enough that an import run is
        ' not stopped by the script timeout.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Disables name-based event wiring, so a method called Page_Load is not hooked up on
            ' its own.
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' Throws InvalidCastException if the application object is not a global_asax.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImportV1Users1() As interface_base_usercontrols_importv1users_ascx
        Dim userControl As interface_base_usercontrols_importv1users_ascx = New interface_base_usercontrols_importv1users_ascx()
        ' The control goes into ImportV1Users1 before being initialised with the page and given
        ' its ID, so page code works with this exact instance.
        ImportV1Users1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "ImportV1Users1"
        Return userControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim userControl As interface_base_usercontrols_importv1users_ascx
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlImportV1Users1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_importv1users_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 68
        ' The page's view state is always encrypted, not only when a control asks for it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is set up before the content template is registered, so controls the template
        ' creates later use that culture.
        Me.InitializeCulture()
        ' Storing the template defers __BuildControlContent1 until the master page instantiates
        ' the placeholder.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Two consecutive line breaks follow the content, matching the markup's trailing blank
        ' line.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Uses the string resource read in the constructor from offset 0. The constructor always
        ' runs before the pipeline reaches this method.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' The dependency list is added only after the control tree is complete.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' ASP.NET ties this fixed value to the page type and checks it when validating view state.
        ' Changing it invalidates view state from earlier responses.
        Return 1191672072
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
