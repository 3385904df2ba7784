Option Strict On
Option Explicit On


Namespace ASP

<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_creategamemod_aspx
    Inherits Global.Web.GameHosting.CreateMod
    Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

    Private Shared __initialized As Boolean

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/CreateGameMod.aspx"
        If Not __initialized Then
            Dim dependencies(6) As String
            dependencies(0) = "~/Interface/GameHosting/CreateGameMod.aspx"
            dependencies(1) = "~/App_Themes_Code/Default/Main.master"
            dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
            dependencies(3) = "~/Interface/Base/UserControls/Grid/Grid.ascx"
            dependencies(4) = "~/Interface/Base/UserControls/RecordInformation.ascx"
            dependencies(5) = "~/Interface/Base/UserControls/TabToolBar.ascx"
            dependencies(6) = "~/Interface/GameHosting/UserControls/GameModDetails.ascx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGameModDetails1() As interface_gamehosting_usercontrols_gamemoddetails_ascx
        Dim __ctrl As interface_gamehosting_usercontrols_gamemoddetails_ascx = New interface_gamehosting_usercontrols_gamemoddetails_ascx()
        Me.GameModDetails1 = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GameModDetails1"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As interface_gamehosting_usercontrols_gamemoddetails_ascx
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        __ctrl1 = Me.__BuildControlGameModDetails1()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_creategamemod_aspx)
        __ctrl.Title = ""
        __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
        CType(__ctrl, Global.TCAdmin.SDK.Web.UI.Page).PageId = 42
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        __ctrl.MaintainScrollPositionOnPostBack = True
        Me.InitializeCulture()
        Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1181568190
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
