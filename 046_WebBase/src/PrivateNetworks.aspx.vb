' Serves the private networks page on top of Web.Base.PrivateNetworks, filling the master page's
' main placeholder with a single private-networks user control. After registering the content
' template, the tree builder also appends a line-break literal directly to the page. The
' constructor runs the shared setup once per class. FrameworkInitialize repeats the per-instance
' steps for each request.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Class interface_base_privatenetworks_aspx
    Inherits Web.Base.PrivateNetworks
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/PrivateNetworks.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' (5) declares six entries, indexes 0 to 5.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/PrivateNetworks.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/PrivateNetworks.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' Marks the shared fields as filled so that later constructors skip this block.
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Methods such as Page_Load are not hooked up by name; the base class must subscribe
            ' its handlers itself.
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPrivateNetworks1() As interface_base_usercontrols_privatenetworks_ascx
        Dim control As interface_base_usercontrols_privatenetworks_ascx = New interface_base_usercontrols_privatenetworks_ascx()
        ' The base class's PrivateNetworks1 field receives this instance before it is initialized.
        PrivateNetworks1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "PrivateNetworks1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim control As interface_base_usercontrols_privatenetworks_ascx = __BuildControlPrivateNetworks1()
        parser.AddParsedSubObject(control)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_privatenetworks_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 72
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' Only the builder is stored here; the control is created when the master page fills
        ' ContentPlaceHolderMain.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Trailing whitespace from the markup, added to the page itself after the content
        ' template.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must come before __BuildControlTree so the tree can use the resource read in the
        ' constructor.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A class-specific constant folded into view state validation; changing it makes earlier
        ' view state fail to validate.
        Return -1427075789
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
