' Builds the page for ~/Default.aspx on top of Web.Base._Default. The first constructor records
' the markup file as a dependency. FrameworkInitialize then builds a fixed control tree (doctype
' and html literals, a head with an empty title, a form1 holding an empty div) and registers that
' dependency. The page gets read-only session access, always-encrypted view state and kept scroll
' position.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class default_aspx
    Inherits Web.Base._Default
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared by every instance: the first constructor builds __fileDependencies and sets this
    ''' flag, so later instances reuse the stored list.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()> _
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Default.aspx"
        If Not default_aspx.__initialized Then
            Dim dependencies(0) As String
            dependencies(0) = "~/Default.aspx"
            default_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            default_aspx.__initialized = True
        End If
        ' ScriptTimeout is in seconds and is set on every construction, giving this page's
        ' requests a very long execution limit.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False stops handlers such as Page_Load from being bound by name, so any handler
    ''' must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As HtmlTitle
        Dim title As New HtmlTitle()
        Return title
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As HtmlHead
        Dim head As New HtmlHead("head")
        Dim title As HtmlTitle = Me.__BuildControl__control3()
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(title)
        Return head
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        ' The form is stored in the page's form1 member before it is returned, so page code can
        ' reach it once the tree is built.
        Me.form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return form
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As default_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Runs before any control is added, so the page's culture is in place while the tree is
        ' built.
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        ' Children render in the order they are added: this literal, the head, the body-opening
        ' literal, the form, then the closing literal. Reordering these calls changes the emitted
        ' HTML.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"" >" & vbCrLf))
        head = Me.__BuildControl__control2()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        ' Runs after the tree is built and attaches the file list recorded by the first
        ' constructor as a dependency of this response.
        Me.AddWrappedFileDependencies(default_aspx.__fileDependencies)
    End Sub

    <DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1616687229
    End Function

    <DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
