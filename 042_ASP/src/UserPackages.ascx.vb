' Renders a user control that consists of one grid, bound by class-name string to the SDK's
' user-package object type and set to allow adding new rows. FrameworkInitialize runs the base
' initialization and then __BuildControlTree. That method obtains the configured grid from its
' builder and appends it as the only parsed child. The builder stores the grid in the inherited
' GridUserPackages field before setting it up, so base-class code sees the instance that renders.
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_base_usercontrols_userpackages_ascx
        Inherits Web.Base.UserPackages1

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The path is assigned before anything else, so relative URLs inside this control
            ' resolve against the .ascx location.
            Me.AppRelativeVirtualPath = "~/Interface/Base/UserControls/UserPackages.ascx"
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
                ' False disables automatic binding of event handlers by method name; handlers have
                ' to be attached explicitly.
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, Global.ASP.global_asax)
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControlGridUserPackages() As interface_base_usercontrols_grid_grid_ascx
            Dim grid As interface_base_usercontrols_grid_grid_ascx = New interface_base_usercontrols_grid_grid_ascx()
            GridUserPackages = CType(grid, Global.Web.Base.Grid)
            ' This joins the nested grid to the current page, so it initializes as a user control
            ' within this page.
            CType(grid, UserControl).InitializeAsUserControl(Me.Page)
            CType(grid, Control).ID = "GridUserPackages"
            ' The type is named by a string, and nothing here checks that it resolves; a wrong
            ' name surfaces only when the grid uses it.
            CType(grid, Global.Web.Base.Grid).DataSourceClass = "TCAdmin.SDK.Objects.UserPackage"
            CType(grid, Global.Web.Base.Grid).CanAddNew = True
            Return grid
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_base_usercontrols_userpackages_ascx)
            Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridUserPackages()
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
