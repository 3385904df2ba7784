' Defines the page class at ~/Interface/GameHosting/ImportV1Services.aspx, extending
' Web.GameHosting.ImportV1Services and showing an ImportV1Services user control in the
' ContentPlaceHolderMain region of Main.master. A shared flag makes the constructor read the
' string resource and four dependency paths only once per type. FrameworkInitialize applies those
' shared values to each instance and builds the tree. The tree's one content template creates the
' user control later, when the master instantiates the placeholder.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_gamehosting_importv1services_aspx
        Inherits Global.Web.GameHosting.ImportV1Services
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Once True, the constructor stops rereading the resource and rebuilding the dependency
        ''' list.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped form of the four paths below, added to each page instance during
        ''' FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ImportV1Services.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies() As String
                ' Upper bound 3 gives four slots. Unlike the other pages here, this list has no
                ' TabToolBar.ascx.
                dependencies = New String(3) {}
                dependencies(0) = "~/Interface/GameHosting/ImportV1Services.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/GameHosting/UserControls/ImportV1Services.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' 30000000 seconds, about 347 days, applied on every construction.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Casts Context.Profile; a profile of another type raises InvalidCastException.
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Name-based event wiring is off, so the base class must attach handlers such as
                ' Load itself.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' Fails with InvalidCastException unless the running application object is a
                ' global_asax.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlImportV1Services1() As Global.ASP.interface_gamehosting_usercontrols_importv1services_ascx
            Dim __ctrl As Global.ASP.interface_gamehosting_usercontrols_importv1services_ascx
            __ctrl = New Global.ASP.interface_gamehosting_usercontrols_importv1services_ascx()
            ' Fills the inherited ImportV1Services1 field, which the base class uses to reach the
            ' control.
            Me.ImportV1Services1 = __ctrl
            ' Ties the new control to this page before its ID is assigned.
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "ImportV1Services1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __userControl As Global.ASP.interface_gamehosting_usercontrols_importv1services_ascx
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The whitespace literal, the control and the closing line break render in this order.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __userControl = Me.__BuildControlImportV1Services1()
            __parser.AddParsedSubObject(__userControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_importv1services_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 63
            ' View state for this page is always encrypted.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' Registers the deferred builder under ContentPlaceHolderMain. __BuildControlContent1
            ' runs only when Main.master instantiates it.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Relies on __stringResource, which the constructor has already filled.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed constant returned for every instance and request of this page type.
            Return 336744697
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
