Option Strict On
Option Explicit On


Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_base_logout_aspx
    Inherits Global.Web.Base.Logout
    Implements System.Web.SessionState.IRequiresSessionState

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Base/Logout.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(0) As String
            dependencies(0) = "~/Interface/Base/Logout.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

	Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
		Get
			Return False
		End Get
	End Property

    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlTitle
        Dim title As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlHead
        Dim head As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
        Dim title As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control3()
        Dim accessor As System.Web.UI.IParserAccessor = head
        accessor.AddParsedSubObject(title)
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As TCAdmin.SDK.Web.UI.Label
        Dim label As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
        Label1 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label1"
        Dim accessor As System.Web.UI.IParserAccessor = label
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl("You have been logged out."))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHyperLink1() As TCAdmin.SDK.Web.UI.HyperLink
        Dim link As TCAdmin.SDK.Web.UI.HyperLink = New TCAdmin.SDK.Web.UI.HyperLink()
        HyperLink1 = link
        link.ApplyStyleSheetSkin(Me)
        link.ID = "HyperLink1"
        link.NavigateUrl = "~/Interface/Base/Login.aspx"
        Dim accessor As System.Web.UI.IParserAccessor = link
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl("Click here to log in again"))
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDivLogOutSuccess() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        DivLogOutSuccess = div
        div.ID = "DivLogOutSuccess"
        Dim label As TCAdmin.SDK.Web.UI.Label
        Dim link As TCAdmin.SDK.Web.UI.HyperLink
        Dim accessor As System.Web.UI.IParserAccessor = div
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "        "))
        label = Me.__BuildControlLabel1()
        accessor.AddParsedSubObject(label)
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        link = Me.__BuildControlHyperLink1()
        accessor.AddParsedSubObject(link)
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "    "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDivLogOutFailure() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        DivLogOutFailure = div
        div.ID = "DivLogOutFailure"
        div.Visible = False
        Dim accessor As System.Web.UI.IParserAccessor = div
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <script type=""text/javascript"">alert(""To log out correctly please close all your browser windows."");</script>" & vbCrLf & "    "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim form As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim successDiv, failureDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim accessor As System.Web.UI.IParserAccessor = form
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        successDiv = Me.__BuildControlDivLogOutSuccess()
        accessor.AddParsedSubObject(successDiv)
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        failureDiv = Me.__BuildControlDivLogOutFailure()
        accessor.AddParsedSubObject(failureDiv)
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_base_logout_aspx)
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim accessor As System.Web.UI.IParserAccessor = __ctrl
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"" >" & vbCrLf))
        head = Me.__BuildControl__control2()
        accessor.AddParsedSubObject(head)
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body class=""LoginMainBody"">" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        accessor.AddParsedSubObject(form)
        accessor.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1237317267
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
