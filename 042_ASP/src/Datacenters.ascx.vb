' Builds a user control whose only child is a nested grid user control set to the datacenter
' object type, so the code inherited from Web.Base.Datacenters1 can reach that grid through its
' GridDatacenters field. The constructor caches the string resource once for all instances.
' FrameworkInitialize then points this instance at that resource and builds the tree.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_datacenters_ascx
        Inherits Web.Base.Datacenters1

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/Datacenters.ascx"
            ' Only the first instance reads the resource into the shared fields; later instances
            ' reuse the cached object.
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

        ''' <summary>
        ''' Returning False turns off wiring handlers by method name (such as Page_Load), so any
        ''' handlers must be attached explicitly.
        ''' </summary>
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

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGridDatacenters() As interface_base_usercontrols_grid_grid_ascx
            Dim ctrl As New interface_base_usercontrols_grid_grid_ascx()
            ' Storing the grid in the inherited field before anything else lets the base class use
            ' it. InitializeAsUserControl ties this programmatically created user control to the
            ' hosting page.
            GridDatacenters = ctrl
            ctrl.InitializeAsUserControl(Me.Page)
            ctrl.ID = "GridDatacenters"
            ctrl.DataSourceClass = "TCAdmin.SDK.Objects.Datacenter"
            ctrl.CanAddNew = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_datacenters_ascx)
            Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridDatacenters()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(grid)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The base initialization runs first, and the resource pointer is set before the tree
            ' is built.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
        End Sub

    End Class
End Namespace
