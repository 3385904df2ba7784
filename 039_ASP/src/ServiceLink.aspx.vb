' Builds the service link page: one iframe inside the main master page's content area, followed by
' a block of markup read from the page's string resource. The first constructed instance loads the
' shared resource and the dependency list. FrameworkInitialize sets the resource pointer before
' building the tree, so that the resource-based literal can be read. The iframe is stored in the
' inherited CustomLink field with an empty src, full width and no frame border.
Namespace ASP
''' <summary>
''' The Service Link Page
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_servicelink_aspx
    Inherits Global.Web.GameHosting.ServiceLink
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Flipped to True after the first instance caches the resource and the dependencies. Later
    ''' instances only reuse them.
    ''' </summary>
    Private Shared __initialized As Boolean
    ''' <summary>
    ''' Holds the page's string resource. The trailing literal in the content is read from it, so it
    ''' must be loaded before any tree is built.
    ''' </summary>
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/ServiceLink.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' Three slots, index 0 to 2: the page, its master page and the session information
            ' control.
            Dim dependencies(2) As String
            dependencies(0) = "~/Interface/GameHosting/ServiceLink.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' In seconds, so about 347 days. It is assigned for every instance.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' False disables wiring events by method name, so the base class must hook its handlers
    ''' itself.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCustomLink() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' An HtmlGenericControl created with the tag name iframe renders as an iframe element
        ' whose attributes stay adjustable on the server until render.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("iframe")
        Me.CustomLink = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "CustomLink"
        ' src starts empty, so any address the frame shows has to be set through CustomLink before
        ' rendering.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("src", "")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:100%;overflow:visible;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("frameborder", "0")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim customLinkFrame As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        customLinkFrame = Me.__BuildControlCustomLink()
        __parser.AddParsedSubObject(customLinkFrame)
        ' Adds literal text taken from the string resource at offset 0, 657 characters long; True
        ' marks that text as ASCII only. This works only because SetStringResourcePointer has
        ' pointed the page at its own resource.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 657, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_servicelink_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        ' The page identifier handed to the inherited page class.
        __ctrl.PageId = 74
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must precede __BuildControlTree, since the content's resource literal reads through this
        ' pointer.
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed type hash that view-state validation relies on. Altering it would reject state
        ' posted from earlier renders.
        Return 1331355034
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
