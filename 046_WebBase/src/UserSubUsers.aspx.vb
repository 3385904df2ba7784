' Defines the ASP.NET page class for ~/Interface/Base/UserSubUsers.aspx, built on
' Web.Base.UserSubUsers. The constructor stores the virtual path. For the first instance in the
' application domain, it also reads the string resource and wraps six dependent files, including
' the grid and sub-users controls, into shared fields. When the pipeline calls
' FrameworkInitialize, the page applies Main.master and its settings and registers a
' ContentPlaceHolderMain template that builds the sub-users control into SubUsers1. It then adds
' the dependencies. Session state is read-only.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_usersubusers_aspx
    Inherits Web.Base.UserSubUsers
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Set after the first instance has loaded the shared resource and dependency list, so later
    ''' instances reuse both.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/UserSubUsers.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Six elements: VB treats 5 as the last index, not the count.
            Dim dependencies As String() = New String(5) {}
            dependencies(0) = "~/Interface/Base/UserSubUsers.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/SubUsers.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' 30,000,000 seconds is roughly 347 days, so the timeout is effectively lifted for this
        ' page.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' Name-based event binding is off, so a Page_Load method is not connected
            ' automatically.
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' InvalidCastException results if the application instance is not of type global_asax.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlSubUsers1() As interface_base_usercontrols_subusers_ascx
        Dim userControl As interface_base_usercontrols_subusers_ascx = New interface_base_usercontrols_subusers_ascx()
        ' The control is saved to SubUsers1 first, then bound to the page, then given the ID
        ' "SubUsers1", so page code sees the instance in the tree.
        SubUsers1 = userControl
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "SubUsers1"
        Return userControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim userControl As interface_base_usercontrols_subusers_ascx
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Surrounding literals carry the markup's whitespace into the output around the control.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlSubUsers1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usersubusers_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 64
        ' Encrypts view state on every response of this page, regardless of control requests.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is prepared before the template is registered, so the later-built sub-users
        ' control uses it.
        Me.InitializeCulture()
        ' Defers building: the master page runs __BuildControlContent1 when it populates the
        ' placeholder.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Adds the line break that follows the content in the markup.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Reads from offset 0 of the resource loaded during construction. The constructor has
        ' always run by this point.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' The shared files are registered with this request after the tree is in place.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' Fixed per page type and used by ASP.NET when validating view state. Changing it makes
        ' earlier view state fail validation on postback.
        Return -479321621
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Passes the request to the base Page processing, which triggers FrameworkInitialize and
        ' the page life cycle.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
