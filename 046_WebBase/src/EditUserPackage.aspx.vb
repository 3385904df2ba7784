' Sets up a page whose main content region holds one package details user control, on top of a
' shared master page. The constructor records the page path and, on the first instance only, fills
' the shared string resource and dependency list. FrameworkInitialize then points the page at
' those shared values, sets page options and registers a template for ContentPlaceHolderMain. When
' that template is instantiated, it creates the details control and stores it in the inherited
' UserPackageDetails1 member. The constructor must run before FrameworkInitialize reads the shared
' fields, and the page lifecycle guarantees that order.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>
Public Class interface_base_edituserpackage_aspx
    Inherits Web.Base.EditUserPackage
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by all instances and false until the first constructed instance fills the two fields
    ''' below; later instances skip that work and reuse them.
    ''' </summary>
    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/EditUserPackage.aspx"
        If (interface_base_edituserpackage_aspx.__initialized = False) Then
            interface_base_edituserpackage_aspx.__stringResource = Me.ReadStringResource()
            ' VB sizes arrays by upper bound, so dependencies(5) holds six paths at indices 0
            ' through 5; adding a file means raising the bound as well as adding an assignment.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/EditUserPackage.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/UserPackageDetails.ascx"
            interface_base_edituserpackage_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            interface_base_edituserpackage_aspx.__initialized = True
        End If
        ' This sits outside the initialized check, so every instance sets the timeout, not only
        ' the first one.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False means handlers are not wired to page events by method name, so page events reach only
    ''' the handlers that the base class attaches itself.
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
    Private Function __BuildControlUserPackageDetails1() As ASP.interface_base_usercontrols_userpackagedetails_ascx
        Dim __ctrl As ASP.interface_base_usercontrols_userpackagedetails_ascx
        __ctrl = New ASP.interface_base_usercontrols_userpackagedetails_ascx()
        ' The control is stored in the inherited member before it is initialized, so base page
        ' code can reach it through that member.
        Me.UserPackageDetails1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "UserPackageDetails1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim detailsControl As ASP.interface_base_usercontrols_userpackagedetails_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        detailsControl = Me.__BuildControlUserPackageDetails1()
        __parser.AddParsedSubObject(detailsControl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_edituserpackage_aspx)
        __ctrl.Title = ""
        ' The master page has to be chosen before PreInit ends, and FrameworkInitialize runs
        ' earlier than that.
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 36
        ' View state is encrypted whether or not any control on the page requests it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Runs before the content template is registered, so the culture is set before the details
        ' control is built.
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Relies on the resource read in the constructor, which has already run by the time this
        ' method is called.
        Me.SetStringResourcePointer(interface_base_edituserpackage_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Registers the six paths from the constructor so that a change to any of them is tracked
        ' for this page.
        Me.AddWrappedFileDependencies(interface_base_edituserpackage_aspx.__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1273816585
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
