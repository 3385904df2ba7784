Imports Web.Base
Imports System.Web.UI

Namespace Global.ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class interface_base_serverips_aspx
        Inherits Global.Web.Base.ServerIps
        Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/ServerIps.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(4) {}
                dependencies(0) = "~/Interface/Base/ServerIps.aspx"
                dependencies(1) = "~/App_Themes_Code/Default/Main.master"
                dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
                dependencies(3) = "~/Interface/Base/UserControls/ServerIps.ascx"
                dependencies(4) = "~/Interface/Base/UserControls/TabToolBar.ascx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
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

        Private Function __BuildControlServerIps1() As interface_base_usercontrols_serverips_ascx
            Dim ctrl As New interface_base_usercontrols_serverips_ascx()
            ServerIps1 = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "ServerIps1"
            Return ctrl
        End Function

        Private Sub __BuildControlContent(__ctrl As Control)
            Dim serverIps As interface_base_usercontrols_serverips_ascx
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            serverIps = __BuildControlServerIps1()
            parser.AddParsedSubObject(serverIps)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        Private Sub __BuildControlTree(__ctrl As interface_base_serverips_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
            __ctrl.PageId = 21
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            __ctrl.EnableEventValidation = False
            __ctrl.MaintainScrollPositionOnPostBack = True
            Me.InitializeCulture()
            Me.AddContentTemplate("ContentPlaceHolderMain", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControlContent)))
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

        Public Overrides Function GetTypeHashCode() As Integer
            Return 1012785317
        End Function

        Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
