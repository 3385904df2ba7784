' Builds a dialog page at ~/Interface/Configuration/RestartMonitor.aspx that shows a waiting
' message and an image inside the master page's ContentPlaceHolderMain region. The first
' constructed instance reads the page's string resource and its dependency list into shared
' fields. FrameworkInitialize then points the page at that resource, registers a content template
' that builds the message table, and adds the dependencies. The markup after the image comes from
' the string resource, so the resource pointer has to be set before any content is built.
Imports System.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_configuration_restartmonitor_aspx
    Inherits Global.Web.Configuration.RestartMonitor
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/Configuration/RestartMonitor.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/Interface/Configuration/RestartMonitor.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Dialog.master"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' The value is in seconds, about 347 days, so a long restart wait is not cut off by the
        ' timeout.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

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
    Private Function __BuildControlLabelMessage() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelMessage = __ctrl
        __ctrl.TemplateControl = Me
        ' The skin is applied before the remaining properties, so the values assigned below
        ' override anything the "Label" skin supplies.
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me)
        ' With view state off, the label gets its text from the assignment below on every request
        ' rather than from posted state.
        __ctrl.EnableViewState = False
        __ctrl.ID = "LabelMessage"
        __ctrl.Text = "Please wait while the monitor is restarted"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Global.TCAdmin.SDK.Web.UI.Image
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Image()
        Image2 = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.SkinID = "MonitorRestartingImage"
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.EnableViewState = False
        __ctrl.ID = "Image2"
        ' The alternate text is a single space rather than empty.
        __ctrl.AlternateText = " "
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As Control)
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim image As Global.TCAdmin.SDK.Web.UI.Image
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<table style=""height:100%;width:100%;"">" & vbCrLf & "<tr>" & vbCrLf & "    <td valign=""middle"" align=""center"" style=""height:100%;width:100%;"">" & vbCrLf & "            "))
        label = __BuildControlLabelMessage()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <br />" & vbCrLf & "            <br />" & vbCrLf & "            "))
        image = __BuildControlImage2()
        parser.AddParsedSubObject(image)
        ' Reads 908 characters starting at offset 0 of the string resource set in
        ' FrameworkInitialize, with True marking that text as ASCII only. This supplies all the
        ' markup that follows the image.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 908, True))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_configuration_restartmonitor_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Dialog.master"
        __ctrl.IsDialog = True
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        ' The template goes to the master page's ContentPlaceHolderMain, and
        ' __BuildControlContent1 runs when that placeholder instantiates it, not at this point.
        Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent1)))
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' This has to come before __BuildControlTree, because the content template takes its
        ' trailing markup from this resource at offset 0.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -17689471
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
