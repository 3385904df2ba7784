Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope>
Public Class interface_gamehosting_usercontrols_games_ascx
    Inherits Global.Web.GameHosting.Games1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/Games.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile,System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGridGames() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim __ctrl As Global.ASP.interface_base_usercontrols_grid_grid_ascx = New Global.ASP.interface_base_usercontrols_grid_grid_ascx()
        Me.GridGames = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GridGames"
        __ctrl.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
        __ctrl.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.Game"
        __ctrl.CanAddNew = True
        __ctrl.OnRowClickUrl = "~/Interface/GameHosting/EditGame.aspx?gameid={0}"
        __ctrl.AddNewUrl = "~/Interface/GameHosting/CreateGameGuide.aspx"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_games_ascx)
        Dim __ctrl1 As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    function ShowImportDialog() {" & vbCrLf & "        TCAdmin.Utility.openWindow(""GameImportDialog.aspx"", ""GameImportDialog"");" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf))
        __ctrl1 = Me.__BuildControlGridGames()
        __parser.AddParsedSubObject(__ctrl1)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
