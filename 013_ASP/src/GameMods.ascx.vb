' Builds the game mods user control, whose content is one grid bound to the GameMod class of the
' GameHosting SDK, followed by two line breaks. The constructor sets the control's virtual path
' and caches the string resource in shared fields on first construction. FrameworkInitialize then
' passes that resource to the control and builds the tree, so it depends on the constructor having
' run. The grid's row-click URL uses {0} and {1} format placeholders, while its add-new URL uses a
' $[gameid] token.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Web.UI

Namespace ASP
	<System.Runtime.CompilerServices.CompilerGlobalScope()> _
	Partial Public Class interface_gamehosting_usercontrols_gamemods_ascx
		Inherits Web.GameHosting.GameMods1

		''' <summary>
		''' Shared by every instance; the first constructor sets it, so later instances reuse the
		''' cached resource.
		''' </summary>
		Private Shared __initialized As Boolean
		Private Shared __stringResource As Object

		<System.Diagnostics.DebuggerNonUserCode()> _
		Public Sub New()
			Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameMods.ascx"
			If Not __initialized Then
				__stringResource = Me.ReadStringResource()
				__initialized = True
			End If
		End Sub

#Region "Web Form Designer Generated Code"

		Protected ReadOnly Property ApplicationInstance() As global_asax
			Get
				Return CType(Me.Context.ApplicationInstance, global_asax)
			End Get
		End Property

		''' <summary>
		''' Returning False turns off automatic wiring of Page_Load-style handlers by name for this
		''' control.
		''' </summary>
		Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
			Get
				Return False
			End Get
		End Property

		<System.Diagnostics.DebuggerNonUserCode()> _
		Private Function __BuildControlGridGameMods() As interface_base_usercontrols_grid_grid_ascx
			Dim grid As New interface_base_usercontrols_grid_grid_ascx()
			' The field is set before the grid is configured, so the base class and this builder
			' refer to the same instance.
			Me.GridGameMods = grid
			grid.InitializeAsUserControl(Me.Page)
			grid.ID = "GridGameMods"
			grid.CanAddNew = True
			grid.DataSourceAssembly = "TCAdmin.GameHosting.SDK"
			grid.DataSourceClass = "TCAdmin.GameHosting.SDK.Objects.GameMod"
			grid.OnRowClickUrl = "~/Interface/GameHosting/EditGameMod.aspx?gameid={0}&modid={1}"
			grid.AddNewUrl = "~/Interface/GameHosting/CreateGameMod.aspx?gameid=$[gameid]"
			Return grid
		End Function

		<System.Diagnostics.DebuggerNonUserCode()> _
		Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gamemods_ascx)
			Dim grid As interface_base_usercontrols_grid_grid_ascx = __BuildControlGridGameMods()
			Dim parser As System.Web.UI.IParserAccessor = __ctrl
			' Children render in the order added: the grid first, then the line breaks.
			parser.AddParsedSubObject(grid)
			parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
		End Sub

		<System.Diagnostics.DebuggerNonUserCode()> _
		Protected Overrides Sub FrameworkInitialize()
			MyBase.FrameworkInitialize()
			' Runs after base initialization and before the tree is built, using the resource
			' cached by the constructor.
			Me.SetStringResourcePointer(__stringResource, 0)
			__BuildControlTree(Me)
		End Sub

#End Region

	End Class
End Namespace
