' Renders a user control whose only content is a single grid, bound by class-name string to the
' SDK's file-server object type and set to allow adding new rows. FrameworkInitialize first runs
' the base initialization and then __BuildControlTree. That method asks the grid builder for the
' configured grid and appends it as the sole parsed child. The builder also stores the grid in the
' inherited GridFileServers field, so base-class code works on the same instance that renders.
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_fileservers_ascx
        Inherits Web.Base.FileServers1

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The app-relative path is set first, so relative URLs resolved by this control are
            ' based on the .ascx location.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/FileServers.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                ' Returning False turns off automatic wiring of Page_Load-style handlers by method
                ' name, so any event handlers must be attached explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridFileServers() As interface_base_usercontrols_grid_grid_ascx
            Dim grid As interface_base_usercontrols_grid_grid_ascx = New interface_base_usercontrols_grid_grid_ascx()
            ' The field is assigned before any settings are applied, so the base class and the
            ' rendered tree share one grid object.
            GridFileServers = CType(grid, Global.Web.Base.Grid)
            ' This attaches the nested grid control to the current page and starts its own
            ' initialization as a user control.
            CType(grid, UserControl).InitializeAsUserControl(Me.Page)
            CType(grid, Control).ID = "GridFileServers"
            ' The data source is given as a fully qualified class-name string, and nothing here
            ' checks that the name resolves to a type.
            CType(grid, Global.Web.Base.Grid).DataSourceClass = "TCAdmin.SDK.Objects.FileServer"
            CType(grid, Global.Web.Base.Grid).CanAddNew = True
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_fileservers_ascx)
            Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridFileServers()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(grid)
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
