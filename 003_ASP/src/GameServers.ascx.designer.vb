Option Strict On
Option Explicit On


Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_gameservers_ascx
        Inherits Global.Web.GameHosting.GameServers1

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameServers.ascx"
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

        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridGameServers() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
            Dim gridControl As Global.ASP.interface_base_usercontrols_grid_grid_ascx = New Global.ASP.interface_base_usercontrols_grid_grid_ascx()
            Me.GridGameServers = gridControl
            gridControl.InitializeAsUserControl(Me.Page)
            gridControl.ID = "GridGameServers"
            gridControl.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            gridControl.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.Service"
            gridControl.OnRowClickUrl = "~/Interface/GameHosting/ServiceHome.aspx?serviceid={0}"
            Return gridControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gameservers_ascx)
            Dim gridControl As Global.ASP.interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridGameServers()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(gridControl)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
