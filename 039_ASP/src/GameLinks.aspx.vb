' Defines the page class for ~/Interface/GameHosting/GameLinks.aspx, extending
' Web.GameHosting.GameLinks and placing a GameLinks user control in the ContentPlaceHolderMain
' region of Main.master. The first instance reads the string resource and six dependency paths
' into shared fields. Each instance then reuses them in FrameworkInitialize, which also builds the
' tree. Through a content template, the master page calls back into __BuildControlContent1, which
' creates the user control and hands it to the inherited GameLinks1 field.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class interface_gamehosting_gamelinks_aspx
        Inherits Global.Web.GameHosting.GameLinks
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared one-time guard. While it is False, the constructor reads the resource and
        ''' dependencies.
        ''' </summary>
        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped dependency paths, built once and added to every instance by
        ''' AddWrappedFileDependencies.
        ''' </summary>
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/GameLinks.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies() As String
                ' Upper bound 5 means six elements. This page lists Grid.ascx in addition to the
                ' paths GameBukGetConfig.aspx uses.
                dependencies = New String(5) {}
                dependencies(0) = "~/Interface/GameHosting/GameLinks.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameLinks.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' 30000000 seconds, roughly 347 days, is reapplied each time an instance is
            ' constructed.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Disables name-based wiring of page events, so handlers in the base class must be
                ' attached explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                ' Casts the running application object to global_asax; any other type raises
                ' InvalidCastException.
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlGameLinks1() As Global.ASP.interface_gamehosting_usercontrols_gamelinks_ascx
            Dim __ctrl As Global.ASP.interface_gamehosting_usercontrols_gamelinks_ascx
            __ctrl = New Global.ASP.interface_gamehosting_usercontrols_gamelinks_ascx()
            ' Assigning to the inherited GameLinks1 field is how the base class reaches this
            ' control.
            Me.GameLinks1 = __ctrl
            ' Must come before the ID is set so the control is tied to this page.
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "GameLinks1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
            Dim __userControl As Global.ASP.interface_gamehosting_usercontrols_gamelinks_ascx
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            ' The literal whitespace and line break only shape the rendered markup around the
            ' control.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            __userControl = Me.__BuildControlGameLinks1()
            __parser.AddParsedSubObject(__userControl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_gamelinks_aspx)
            __ctrl.Title = ""
            ' Setting the master here, during FrameworkInitialize, comes before PreInit ends,
            ' after which the framework rejects changes to MasterPageFile.
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            ' Each page class here sets its own PageId: 69, 70, 36 and 63.
            __ctrl.PageId = 70
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            ' The builder wraps __BuildControlContent1 and defers it until the template is
            ' instantiated into the master's ContentPlaceHolderMain.
            Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            ' The base call comes first, then the resource pointer, the tree and the dependencies,
            ' so the tree is built against a page that already has its resource.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed constant, the same for every instance and request of this page type.
            Return 646420558
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
