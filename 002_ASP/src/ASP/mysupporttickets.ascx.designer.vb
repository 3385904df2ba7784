Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_support_usercontrols_mysupporttickets_ascx
    Inherits Global.Web.Support.MySupportTickets1

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/Support/UserControls/MySupportTickets.ascx"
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
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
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
    Private Function __BuildControlGridMySupportTickets() As Global.ASP.interface_base_usercontrols_grid_grid_ascx
        Dim ctrl As Global.ASP.interface_base_usercontrols_grid_grid_ascx = New Global.ASP.interface_base_usercontrols_grid_grid_ascx()
        Me.GridMySupportTickets = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "GridMySupportTickets"
        ctrl.DataSourceClass = "TCAdmin.Support.SDK.Objects.SupportTicket"
        ctrl.EnableExport = False
        ctrl.CanAddNew = True
        ctrl.EnableCache = False
        ctrl.EnableGrouping = False
        ctrl.OnRowClickUrl = "~/Interface/Support/MySupportTicket.aspx?ticketid={0}"
        ctrl.AddNewUrl = "CreateMySupportTicket.aspx"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_support_usercontrols_mysupporttickets_ascx)
        Dim grid As Global.ASP.interface_base_usercontrols_grid_grid_ascx = Me.__BuildControlGridMySupportTickets()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(grid)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
