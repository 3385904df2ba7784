' Builds the content of a user control that holds a single grid of TeamSpeakServer objects, on top
' of the TeamSpeakServers1 base class. FrameworkInitialize runs the base initialization and then
' __BuildControlTree. That method obtains the grid from __BuildControlGridTeampeakServers, which
' also stores it in the inherited GridTeampeakServers member, and appends the grid followed by a
' line break.
Imports System.Web.Profile
Imports System.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class interface_gamehosting_usercontrols_teamspeakservers_ascx
        Inherits Global.Web.GameHosting.TeamSpeakServers1

        Private Shared __initialized As Boolean

        <DebuggerNonUserCode>
        Public Sub New()
            ' Relative URLs inside this control resolve against
            ' ~/Interface/GameHosting/UserControls/.
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/TeamSpeakServers.ascx"
            If Not __initialized Then
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile As DefaultProfile
            Get
                Return CType(Me.Context.Profile, DefaultProfile)
            End Get
        End Property

        ''' <summary>
        ''' False disables name-based automatic wiring of page event handlers for this control.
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

        <DebuggerNonUserCode>
        Private Function __BuildControlGridTeampeakServers() As interface_base_usercontrols_grid_grid_ascx
            Dim gridCtrl As interface_base_usercontrols_grid_grid_ascx = New interface_base_usercontrols_grid_grid_ascx()
            GridTeampeakServers = gridCtrl
            ' The grid is attached to the page before its properties are assigned.
            gridCtrl.InitializeAsUserControl(Me.Page)
            gridCtrl.ID = "GridTeampeakServers"
            ' The data source is named by assembly and class strings, so the compiler does not
            ' check that these names match the TeamSpeakServer type.
            gridCtrl.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
            gridCtrl.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.TeamSpeakServer"
            gridCtrl.CanAddNew = True
            ' Clicking a row opens the edit page, and the {0} slot is a format placeholder in the
            ' tsid query value. CanAddNew together with AddNewUrl points the add action at the
            ' create page.
            gridCtrl.OnRowClickUrl = "~/Interface/GameHosting/EditTeamSpeakServer.aspx?tsid={0}"
            gridCtrl.AddNewUrl = "~/Interface/GameHosting/CreateTeamSpeakServer.aspx"
            Return gridCtrl
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_teamspeakservers_ascx)
            Dim gridCtrl As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridTeampeakServers()
            Dim parser As IParserAccessor = __ctrl
            ' The grid is added before the literal line break, so it renders first.
            parser.AddParsedSubObject(gridCtrl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            __BuildControlTree(Me)
        End Sub
    End Class
End Namespace
