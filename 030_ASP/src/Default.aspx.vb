' Builds the page served at ~/Default.aspx, which has a doctype, an html element, a head holding
' an empty title, and a body containing a form named form1 that wraps an empty div. The
' constructor records the page's own file as a dependency once, in shared fields.
' FrameworkInitialize then builds the control tree and attaches that dependency list to each
' instance. Request handling itself comes from the inherited Monitor.Web.Base._Default class.
Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class default_aspx
    Inherits Monitor.Web.Base._Default

    ''' <summary>
    ''' Shared by all instances, so the dependency list below is built only by the first page
    ''' constructed while the flag is False.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Default.aspx"
        If Not __initialized Then
            Dim dependencies(0) As String
            dependencies(0) = "~/Default.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is measured in seconds. It is reassigned on every construction, not only
        ' the first.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            ' With False, handlers such as Page_Load are not wired up by name, so any event
            ' handling must be attached explicitly.
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlHead
        Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
        Dim title As System.Web.UI.HtmlControls.HtmlTitle = __BuildControl__control3()
        Dim parser As System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(title)
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim form As New System.Web.UI.HtmlControls.HtmlForm()
        ' Assigns the form to the form1 member before its children are added.
        Me.form1 = form
        form.ID = "form1"
        Dim parser As System.Web.UI.IParserAccessor = form
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "    " & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As default_aspx)
        ' View state is always encrypted, and the scroll position is kept across postbacks.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        ' Culture is initialized before any child control is created.
        Me.InitializeCulture()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        ' The order of these AddParsedSubObject calls is the render order: the literal markup,
        ' then head, then the body opening, then form, then the closing tags.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"" >" & vbCrLf))
        head = __BuildControl__control2()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        ' Relies on the constructor having already filled __fileDependencies.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1616687229
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Delegates straight to the base implementation.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
