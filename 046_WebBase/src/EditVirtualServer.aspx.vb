' Sets up a page whose main content region holds one virtual server details user control, on top
' of the same master page pattern. The first constructed instance fills shared fields with the
' string resource and nine dependency paths, and every instance reuses them. FrameworkInitialize
' points the page at that shared state, applies page options and registers a template for
' ContentPlaceHolderMain. That template builds the details control on demand and stores it in the
' inherited VirtualServerDetails1 member. After the template is registered, trailing whitespace
' from the markup is added to the page itself.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>
Public Class interface_base_editvirtualserver_aspx
    Inherits Web.Base.EditVirtualServer
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Stays false until the first instance has filled the resource and dependency fields; every
    ''' later instance skips the block that fills them.
    ''' </summary>
    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/EditVirtualServer.aspx"
        If (interface_base_editvirtualserver_aspx.__initialized = False) Then
            interface_base_editvirtualserver_aspx.__stringResource = Me.ReadStringResource()
            ' Declared with upper bound 8, so the array has nine slots, 0 through 8, and each one
            ' is assigned below; the page's own path is at index 6 here, not first.
            Dim dependencies(8) As String
            dependencies(0) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(6) = "~/Interface/Base/EditVirtualServer.aspx"
            dependencies(7) = "~/Interface/Base/UserControls/VirtualServerDetails.ascx"
            dependencies(8) = "~/Interface/Base/UserControls/ObjectSelection/ServiceAffinity.ascx"
            interface_base_editvirtualserver_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_base_editvirtualserver_aspx.__initialized = True
        End If
        ' Every instance sets this timeout, because the assignment runs after the once-only block
        ' rather than inside it.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False turns off wiring of page event handlers by method name, so only handlers
    ''' that the base class attaches will run.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlVirtualServerDetails1() As ASP.interface_base_usercontrols_virtualserverdetails_ascx
        Dim __ctrl As ASP.interface_base_usercontrols_virtualserverdetails_ascx
        __ctrl = New ASP.interface_base_usercontrols_virtualserverdetails_ascx()
        ' The inherited member is assigned before InitializeAsUserControl, so base page logic can
        ' refer to the control through it.
        Me.VirtualServerDetails1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "VirtualServerDetails1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim detailsControl As ASP.interface_base_usercontrols_virtualserverdetails_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        detailsControl = Me.__BuildControlVirtualServerDetails1()
        __parser.AddParsedSubObject(detailsControl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_editvirtualserver_aspx)
        __ctrl.Title = ""
        ' Assigning the master page here works because this runs before PreInit, after which the
        ' master page can no longer be changed.
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 67
        ' View state is always encrypted, whether or not any control asks for it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is set before the content template is registered, so the details control is
        ' created under that culture.
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Whitespace from the markup after the content block is kept as a literal on the page
        ' itself rather than in the content region.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Uses the resource the constructor stored on first use; the constructor has always run
        ' before this method.
        Me.SetStringResourcePointer(interface_base_editvirtualserver_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Attaches the nine shared paths so that a change to any of them is tracked for this page.
        Me.AddWrappedFileDependencies(interface_base_editvirtualserver_aspx.__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1607789433
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
