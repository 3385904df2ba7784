' Serves ~/Interface/Base/Default.aspx as a standalone XHTML page on top of Web.Base._Default1,
' with no master page. The constructor caches a string resource and a single self-dependency once
' per process. FrameworkInitialize builds the document in output order: the doctype and opening
' html tag, a head with a title, the body, a form holding an empty div, and then the closing tags.
' The head and form are stored in the inherited Head1 and form1 fields so the base class can use
' them.
Imports Web.Base
Namespace Global.ASP
    ''' <summary>
    ''' Implementing IReadOnlySessionState limits this page to reading session state, so it does not
    ''' hold the exclusive session lock.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class interface_base_default_aspx
        Inherits Global.Web.Base._Default1
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        ''' <summary>
        ''' Shared by every instance and filled by the first one. Later instances reuse the resource
        ''' and dependency list.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/Default.aspx"
            ' The block runs only while __initialized is False, which is just the first
            ' construction.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' Bound 0 gives one slot, which holds the page's own path. Unlike pages that use a
                ' master, there are no other files to watch.
                Dim dependencies(0) As String
                dependencies(0) = "~/Interface/Base/Default.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' In seconds, 30,000,000 is about 347 days. This assignment runs for every instance.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returns the request profile as DefaultProfile, and throws InvalidCastException if
        ''' another profile type is in use.
        ''' </summary>
        Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' With False, Page_Load and similar methods are not hooked up by name, so the base class
        ''' has to attach them.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Throws if the application instance is not global_asax.
        ''' </summary>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlTitle
            Dim ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Untitled Page"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim title As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control2()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(title)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    " & vbCrLf & "    </div>" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_default_aspx)
            ' Always encrypts view state, even if no control asks for it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            ' Runs before any markup or controls are added.
            Me.InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            ' The order of the AddParsedSubObject calls is the order of the output. Moving the
            ' head or form calls would put them outside their surrounding html and body tags.
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The doctype and opening html tag come first, as one literal.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"" >" & vbCrLf))
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            ' This last literal closes body and html after the form.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Attaches the shared string resource to this instance.
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers only this page's own file as a dependency.
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' A fixed identifier for this page type, used to validate view state. Changing it rejects
        ''' earlier view state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 783430533
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
