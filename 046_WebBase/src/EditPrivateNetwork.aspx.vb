' Builds the page at ~/Interface/Base/EditPrivateNetwork.aspx on top of
' Web.Base.EditPrivateNetwork. The page uses Main.master and places one private network details
' user control in ContentPlaceHolderMain. Shared string resource and dependency data are loaded on
' the first construction and reused afterwards. FrameworkInitialize applies the page settings and
' registers the content template. The control is built only when the master page instantiates that
' template.
Imports Web.Base
Imports System.Web.UI

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_editprivatenetwork_aspx
    Inherits Web.Base.EditPrivateNetwork
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across instances; the flag flips only after both resource and dependency fields below
    ''' are filled.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/EditPrivateNetwork.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Six entries, indices 0 to 5: the page itself, the master page and four user
            ' controls.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/EditPrivateNetwork.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/PrivateNetworkDetails.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            ' Kept in a shared field and attached to each instance in FrameworkInitialize.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds and is set on every construction, not just the first.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False disables name-based auto-wiring of page event handlers.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPrivateNetworks1() As interface_base_usercontrols_privatenetworkdetails_ascx
        Dim control As New interface_base_usercontrols_privatenetworkdetails_ascx()
        PrivateNetworks1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "PrivateNetworks1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim details As interface_base_usercontrols_privatenetworkdetails_ascx
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        details = Me.__BuildControlPrivateNetworks1()
        parser.AddParsedSubObject(details)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_editprivatenetwork_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 74
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The key must match a ContentPlaceHolder ID declared in Main.master.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The string resource pointer must be set before the tree is built; the dependencies are
        ' attached last.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 291815213
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
