Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_creategameguide_aspx
        Inherits Global.Web.GameHosting.CreateGameGuide
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameGuide.aspx"
            If Not __initialized Then
                Dim dependencies(5) As String
                dependencies(0) = "~/Interface/GameHosting/CreateGameGuide.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Servers.ascx"
                dependencies(5) = "~/Interface/GameHosting/UserControls/GameGuide.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return DirectCast(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return DirectCast(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlGameGuide1() As interface_gamehosting_usercontrols_gameguide_ascx
            Dim control As New interface_gamehosting_usercontrols_gameguide_ascx()
            Me.GameGuide1 = control
            control.InitializeAsUserControl(Me.Page)
            control.ID = "GameGuide1"
            Return control
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Control)
            Dim child As interface_gamehosting_usercontrols_gameguide_ascx
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            child = Me.__BuildControlGameGuide1()
            parser.AddParsedSubObject(child)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategameguide_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 2
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 1371814976
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
