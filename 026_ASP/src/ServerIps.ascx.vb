' Holds a single grid that lists server IP objects. The constructor reads the string resource once
' per process, and FrameworkInitialize builds the grid through __BuildControlGridServerIps, stores
' it in GridServerIps and adds it as the control's only child. Clicking a row leads to an edit
' page whose query is filled from that row.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_serverips_ascx
        Inherits Global.Web.Base.ServerIps1

        ''' <summary>
        ''' This flag is shared across instances so that only the first constructor reads the string
        ''' resource.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/ServerIps.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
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
        Private Function __BuildControlGridServerIps() As interface_base_usercontrols_grid_grid_ascx
            Dim ctrl As New interface_base_usercontrols_grid_grid_ascx()
            GridServerIps = ctrl
            ' The grid is created with New rather than loaded from its markup file.
            ' InitializeAsUserControl attaches it to this page and lets it build its own children
            ' before its properties are set.
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GridServerIps"
            ' The data type is named by a string, so renaming that type is not caught at compile
            ' time and shows up only when the grid runs.
            ctrl.DataSourceClass = "TCAdmin.SDK.Objects.ServerIp"
            ctrl.CanAddNew = True
            ' The grid fills the two format placeholders for each row. The query names show that
            ' {0} carries the server id and {1} the IP address.
            ctrl.OnRowClickUrl = "~/Interface/Base/EditServerIp.aspx?serverid={0}&ipaddress={1}"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_serverips_ascx)
            Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridServerIps()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' The grid is the only child, so it is Controls(0) and renders with no surrounding
            ' markup.
            parser.AddParsedSubObject(grid)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
