' Builds a page at ~/Interface/Configuration/Default.aspx: a fixed XHTML document whose head and
' single form hold one configuration user control. The constructor records this page and the
' user-control file as dependencies once and keeps them in shared fields for later instances.
' FrameworkInitialize builds the tree through the __BuildControl functions and then registers
' those dependencies. Children are added in document order, so each literal and control appears in
' the output exactly where it is added.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_configuration_default_aspx
    Inherits Global.Web.Configuration._Default
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Set by the first constructed instance so that later instances reuse the shared dependency
    ''' list instead of building it again.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Configuration/Default.aspx"
        If Not __initialized Then
            Dim dependencies(1) As String
            dependencies(0) = "~/Interface/Configuration/Default.aspx"
            dependencies(1) = "~/Interface/Configuration/UserControls/Configuration.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30,000,000 allows a request to run for about 347 days.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Returning False means handlers such as Page_Load are not wired up by name, so any event
    ''' handler must be attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim __ctrl As New HtmlHead("head")
        Head1 = __ctrl
        __ctrl.ID = "Head1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlConfiguration1() As interface_configuration_usercontrols_configuration_ascx
        Dim __ctrl As New interface_configuration_usercontrols_configuration_ascx()
        Configuration1 = __ctrl
        ' The user control is bound to this page before its ID is set and before the form adds it
        ' as a child.
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "Configuration1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlaspnetForm() As HtmlForm
        Dim __ctrl As New HtmlForm()
        aspnetForm = __ctrl
        __ctrl.ID = "aspnetForm"
        ' The autocomplete="off" attribute asks browsers not to offer saved values for the form's
        ' fields.
        CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim configurationControl As interface_configuration_usercontrols_configuration_ascx
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        configurationControl = __BuildControlConfiguration1()
        parser.AddParsedSubObject(configurationControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_configuration_default_aspx)
        __ctrl.RequiresAuthentication = False
        __ctrl.Title = "TCAdmin Configuration Utility"
        ' View state is always encrypted, and the scroll position is restored after each postback.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        ' Holds the doctype and the opening html tag, and the head, body and form follow it, so
        ' reordering these calls reorders the rendered markup.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"" >" & vbCrLf))
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = __BuildControlaspnetForm()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
        ' Dependencies are added only after the tree is built, from the shared value prepared in
        ' the constructor.
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1064964173
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
