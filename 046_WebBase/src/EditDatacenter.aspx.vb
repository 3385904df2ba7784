' Defines the ASP.NET page class for ~/Interface/Base/EditDatacenter.aspx, extending
' Web.Base.EditDatacenter with the page's markup expressed as code. The constructor records the
' page path. Once per application domain, it also loads the shared string resource and the file
' dependency list. When the request pipeline calls FrameworkInitialize, that method applies the
' page settings, registers a template for the ContentPlaceHolderMain region of Main.master and
' attaches the dependencies. The template's only server control is the datacenter details user
' control, kept in DatacenterDetails1. The two marker interfaces give the page read-only session
' state.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_editdatacenter_aspx
    Inherits Web.Base.EditDatacenter
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across all instances: the first instance fills the two fields below and sets this
    ''' flag, and later instances reuse them.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/EditDatacenter.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' In VB the bound 5 gives six slots, indexes 0 to 5, one for each file listed below.
            Dim dependencies As String() = New String(5) {}
            dependencies(0) = "~/Interface/Base/EditDatacenter.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/DatacenterDetails.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30,000,000 s is about 347 days, which in effect never
        ' cuts a long request short.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False turns off name-based wiring, so handlers named like Page_Load are not hooked up
    ''' automatically.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            ' CType throws InvalidCastException if the running application object is not a
            ' global_asax.
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDatacenterDetails1() As interface_base_usercontrols_datacenterdetails_ascx
        Dim userControl As interface_base_usercontrols_datacenterdetails_ascx = New interface_base_usercontrols_datacenterdetails_ascx()
        DatacenterDetails1 = userControl
        ' DatacenterDetails1 is assigned first, so page code can reach the control. The control
        ' then joins the page before its ID is set.
        userControl.InitializeAsUserControl(Me.Page)
        userControl.ID = "DatacenterDetails1"
        Return userControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim userControl As interface_base_usercontrols_datacenterdetails_ascx
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        userControl = Me.__BuildControlDatacenterDetails1()
        parser.AddParsedSubObject(userControl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_editdatacenter_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        __ctrl.PageId = 34
        ' The page's view state is encrypted even when no control requests it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' The virtual culture hook runs before the template is registered, so any culture it sets
        ' is current when the template's controls are built later.
        Me.InitializeCulture()
        ' The template is only stored here. __BuildControlContent1 runs later, when the master
        ' page instantiates this placeholder's content.
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Points the page at the string resource the constructor loaded, starting at offset 0.
        ' This relies on the constructor having run before the pipeline calls FrameworkInitialize.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Attaches the shared dependency list to this request once the control tree exists.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        ' ASP.NET uses this fixed value to identify the page type, including when validating view
        ' state. Changing it makes view state posted from earlier renders fail validation.
        Return -690875142
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Hands the request to the base Page pipeline, which calls FrameworkInitialize and then
        ' runs the page life cycle.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
