' Renders the EditServiceScriptTask page by placing a single ServiceScriptTaskDetails user control
' into the Main.master layout. Three shared fields carry one-time state: the constructor fills
' them on first use, and each later request reuses them. ProcessRequest leads to
' FrameworkInitialize, which sets the string pointer, builds the tree and attaches the nine
' dependency paths, in that order. The details control itself is created only when the master
' instantiates the content template.
#Region " Imports "
Imports TCAdmin.SDK
Imports TCAdmin.SDK.Objects
Imports TCAdmin.GameHosting.SDK.Objects
#End Region

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_editservicescripttask_aspx
        Inherits Web.GameHosting.EditServiceScriptTask
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Holds the dependency list wrapped once, and FrameworkInitialize attaches it to every
        ''' instance.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/EditServiceScriptTask.aspx"
            ' The flag is shared, so only the first constructor call loads the resource and wraps
            ' the list, and later instances skip the block.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 8 means nine entries, 0 through 8; adding a path needs a
                ' larger bound, or the extra assignment throws IndexOutOfRangeException.
                Dim dependencies(8) As String
                dependencies(0) = "~/App_Themes_Code/Default/Main.master"
                dependencies(1) = "~/Interface/Base/UserControls/ObjectSelection/DateTime.ascx"
                dependencies(2) = "~/Interface/Base/UserControls/DynamicForms/FormViewer.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
                dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(6) = "~/Interface/TaskScheduler/UserControls/Trigger.ascx"
                dependencies(7) = "~/Interface/GameHosting/UserControls/ServiceScriptTaskDetails.ascx"
                dependencies(8) = "~/Interface/GameHosting/EditServiceScriptTask.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' The value is in seconds, roughly 347 days, and it is reapplied on each construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' If the context profile is not a DefaultProfile, CType raises
                ' InvalidCastException; Nothing is returned as Nothing.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' With automatic event binding off, methods named like Page_Load are not hooked up
                ' unless wired explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlServiceScriptTaskDetails1() As interface_gamehosting_usercontrols_servicescripttaskdetails_ascx
            Dim control As New interface_gamehosting_usercontrols_servicescripttaskdetails_ascx()
            ' Keeps the new control in ServiceScriptTaskDetails1, so page code reaches the same
            ' instance that goes into the template.
            ServiceScriptTaskDetails1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "ServiceScriptTaskDetails1"
            Return control
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim userControl As interface_gamehosting_usercontrols_servicescripttaskdetails_ascx
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The literal text before and after the control only adds whitespace to the markup
            ' emitted inside ContentPlaceHolderMain.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            userControl = __BuildControlServiceScriptTaskDetails1()
            parser.AddParsedSubObject(userControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_editservicescripttask_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' This cast needs TCAdmin.SDK.Web.UI.Page in the base chain to set PageId; otherwise
            ' it throws.
            CType(__ctrl, TCAdmin.SDK.Web.UI.Page).PageId = 66
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The builder delegate defers __BuildControlContent1 until the master instantiates
            ' this placeholder's content, so the details control is not created here.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' Base initialization comes first, then the string pointer, which needs the resource
            ' the constructor loaded.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a constant, so the result never varies between instances or requests.
            Return -423249427
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
