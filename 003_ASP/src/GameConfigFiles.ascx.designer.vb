Option Strict On
Option Explicit On


Namespace ASP

<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gameconfigfiles_ascx
    Inherits Global.Web.GameHosting.GameConfigFiles1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameConfigFiles.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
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
    Private Function __BuildControlGridConfigFiles() As interface_base_usercontrols_grid_grid_ascx
        Dim __ctrl As interface_base_usercontrols_grid_grid_ascx
        __ctrl = New interface_base_usercontrols_grid_grid_ascx()
        Me.GridConfigFiles = __ctrl
        __ctrl.InitializeAsUserControl(Me.Page)
        __ctrl.ID = "GridConfigFiles"
        __ctrl.CanAddNew = True
        __ctrl.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
        __ctrl.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.GameConfigFile"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gameconfigfiles_ascx)
        Dim __grid As interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridConfigFiles()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__grid)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub

End Class
End Namespace
