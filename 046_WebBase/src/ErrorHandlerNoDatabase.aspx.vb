' Builds a standalone error page at ~/Interface/Base/ErrorHandlerNoDatabase.aspx on top of
' Web.Base.ErrorHandlerNoDatabase, with no master page and no user controls. __BuildControlTree
' writes the doctype and html element as literal text and adds a head control titled " Error" and
' a form. The form holds a red error label and three hidden placeholders, one each for the
' exception, the web exception and the environment information. Each placeholder pairs a bold red
' caption label with a pre element that starts empty. Each builder stores its control in the
' matching inherited field before returning it, so base-class code can set text and visibility
' later.
Imports Web.Base
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class interface_base_errorhandlernodatabase_aspx
    Inherits Web.Base.ErrorHandlerNoDatabase
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    ''' <summary>
    ''' Shared across instances and filled once, on the first construction.
    ''' </summary>
    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/ErrorHandlerNoDatabase.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' An upper bound of 0 gives a single slot: the page depends only on its own file.
            Dim dependencies(0) As String
            dependencies(0) = "~/Interface/Base/ErrorHandlerNoDatabase.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' ScriptTimeout is in seconds and is reapplied each time an instance is constructed.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False disables name-based auto-wiring, so event handlers must be attached
    ''' explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim title As New HtmlTitle()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(New LiteralControl(" Error"))
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlHead
        Dim head As New HtmlHead("head")
        Dim title As HtmlTitle = Me.__BuildControl__control3()
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(title)
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelErrorMessage() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelErrorMessage = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "LabelErrorMessage"
        ' The style is written as a raw attribute, so it renders verbatim and is not merged with
        ' any skin-applied style.
        CType(label, IAttributeAccessor).SetAttribute("style", "color:red;font-weight:bold;")
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelExceptionStack() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelExceptionStack = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "LabelExceptionStack"
        CType(label, IAttributeAccessor).SetAttribute("style", "color:red;font-weight:bold;")
        label.Text = "Exception:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExceptionDetails() As HtmlGenericControl
        Dim details As New HtmlGenericControl("pre")
        ExceptionDetails = details
        details.ID = "ExceptionDetails"
        Return details
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderException() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderException = holder
        holder.ID = "PlaceHolderException"
        ' Starts hidden, and a hidden placeholder renders none of its children, so the caption and
        ' details appear only once Visible is set to True.
        holder.Visible = False
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim details As HtmlGenericControl
        Dim parser As IParserAccessor = holder
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""margin-top:25px;"">"))
        label = Me.__BuildControlLabelExceptionStack()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "        "))
        details = Me.__BuildControlExceptionDetails()
        parser.AddParsedSubObject(details)
        Return holder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelWebExceptionStack() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        LabelWebExceptionStack = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "LabelWebExceptionStack"
        CType(label, IAttributeAccessor).SetAttribute("style", "color:red;font-weight:bold;")
        label.Text = "Web Exception:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWebExceptionDetails() As HtmlGenericControl
        Dim details As New HtmlGenericControl("pre")
        WebExceptionDetails = details
        details.ID = "WebExceptionDetails"
        Return details
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderWebException() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderWebException = holder
        holder.ID = "PlaceHolderWebException"
        holder.Visible = False
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim details As HtmlGenericControl
        Dim parser As IParserAccessor = holder
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""margin-top:25px;"">"))
        label = Me.__BuildControlLabelWebExceptionStack()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "        "))
        details = Me.__BuildControlWebExceptionDetails()
        parser.AddParsedSubObject(details)
        Return holder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As TCAdmin.SDK.Web.UI.Label
        Dim label As New TCAdmin.SDK.Web.UI.Label()
        Label2 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label2"
        CType(label, IAttributeAccessor).SetAttribute("style", "color:red;font-weight:bold;")
        label.Text = "Environment Information:"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVersionDetails() As HtmlGenericControl
        Dim details As New HtmlGenericControl("pre")
        VersionDetails = details
        details.ID = "VersionDetails"
        Return details
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderVersionInformation() As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderVersionInformation = holder
        holder.ID = "PlaceHolderVersionInformation"
        holder.Visible = False
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim details As HtmlGenericControl
        Dim parser As IParserAccessor = holder
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div style=""margin-top:25px;"">"))
        label = Me.__BuildControlLabel2()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "        "))
        details = Me.__BuildControlVersionDetails()
        parser.AddParsedSubObject(details)
        Return holder
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim errorLabel As TCAdmin.SDK.Web.UI.Label
        ' The sections are added in a fixed order (exception, web exception, environment), so that
        ' is the order in which they render.
        Dim exceptionHolder, webExceptionHolder, versionHolder As TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<div style=""margin-top:25px;margin-left:25px;"">" & vbCrLf & "    <div>"))
        errorLabel = Me.__BuildControlLabelErrorMessage()
        parser.AddParsedSubObject(errorLabel)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "    "))
        exceptionHolder = Me.__BuildControlPlaceHolderException()
        parser.AddParsedSubObject(exceptionHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        webExceptionHolder = Me.__BuildControlPlaceHolderWebException()
        parser.AddParsedSubObject(webExceptionHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    "))
        versionHolder = Me.__BuildControlPlaceHolderVersionInformation()
        parser.AddParsedSubObject(versionHolder)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</div>" & vbCrLf & "    "))
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_errorhandlernodatabase_aspx)
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Dim head As HtmlHead
        Dim form As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControl__control2()
        ' A control-based head lets the title be part of the control tree; the page also depends
        ' on a head control for theme output.
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' Runs base initialisation first, then sets the string resource pointer before the tree is
        ' built, then attaches the single dependency.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1277183901
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
