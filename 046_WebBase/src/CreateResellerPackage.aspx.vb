' Builds the page at ~/Interface/Base/CreateResellerPackage.aspx on top of
' Web.Base.CreateResellerPackage. The page uses Main.master and fills its ContentPlaceHolderMain
' region with a single reseller package details user control. The constructor loads the shared
' string resource and file dependency list once per type. FrameworkInitialize then runs on every
' instance: it points at that resource, builds the page settings and content template, and
' attaches the dependencies. The details control is created only when the master page instantiates
' the registered template.
Imports Web.Base
Imports System.Web.UI

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_createresellerpackage_aspx
    Inherits Web.Base.CreateResellerPackage
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by all instances of this page type; the flag is set only after both shared fields
    ''' below have been assigned.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/CreateResellerPackage.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' An upper bound of 5 gives six slots, indices 0 to 5, one for each file listed below;
            ' adding a file means raising the bound as well.
            Dim dependencies(5) As String
            dependencies(0) = "~/Interface/Base/CreateResellerPackage.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/ResellerPackageDetails.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            ' The wrapped list is attached to every instance in FrameworkInitialize, so the page
            ' is tied to its master page and each user control it relies on.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds. This sits outside the one-time block, so it is applied on
        ' every construction.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off name-based auto-wiring of page events, so handlers in the base
    ''' class must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlResellerPackageDetails1() As interface_base_usercontrols_resellerpackagedetails_ascx
        Dim control As New interface_base_usercontrols_resellerpackagedetails_ascx()
        ResellerPackageDetails1 = control
        control.InitializeAsUserControl(Me.Page)
        control.ID = "ResellerPackageDetails1"
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim details As interface_base_usercontrols_resellerpackagedetails_ascx
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        details = Me.__BuildControlResellerPackageDetails1()
        parser.AddParsedSubObject(details)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_createresellerpackage_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 30
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The key must match a ContentPlaceHolder ID in Main.master, or the content cannot be
        ' placed.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Runs the base initialisation first, then sets the string resource pointer before the
        ' tree is built, then attaches the shared dependencies.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed constant that identifies this page type to the framework.
        Return -1469389304
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Adds nothing of its own; request handling is the base class's.
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
