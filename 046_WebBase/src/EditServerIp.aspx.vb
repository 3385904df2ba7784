' Defines the ASP.NET page class for ~/Interface/Base/EditServerIp.aspx on top of
' Web.Base.EditServerIp. The constructor sets the virtual path and, for the first instance only,
' reads the string resource and wraps the list of dependent files into shared fields.
' FrameworkInitialize uses that shared state to build the control tree: the Main.master page, the
' page settings, and a ContentPlaceHolderMain template holding one server IP details control. That
' control is exposed through ServerIpDetails1. Session state is read-only.
Imports Web.Base
Namespace Global.ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_base_editserverip_aspx
	Inherits Web.Base.EditServerIp
	Implements System.Web.SessionState.IRequiresSessionState, System.Web.SessionState.IReadOnlySessionState

	''' <summary>
	''' Guards the one-time setup of the shared string resource and dependency list that every
	''' instance of this page uses.
	''' </summary>
	Private Shared __initialized As Boolean
	Private Shared __stringResource As Object
	Private Shared __fileDependencies As Object

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		Me.AppRelativeVirtualPath = "~/Interface/Base/EditServerIp.aspx"
		If Not __initialized Then
			__stringResource = Me.ReadStringResource()
			' The upper bound 7 yields eight entries, indexes 0 to 7.
			Dim dependencies As String() = New String(7) {}
			dependencies(0) = "~/Interface/Base/EditServerIp.aspx"
			dependencies(1) = "~/App_Themes_Code/Default/Main.master"
			dependencies(2) = "~/Interface/Base/UserControls/SessionInformation.ascx"
			dependencies(3) = "~/Interface/Base/UserControls/ObjectSelection/AdvancedDropDownList.ascx"
			dependencies(4) = "~/Interface/Base/UserControls/ObjectSelection/Users.ascx"
			dependencies(5) = "~/Interface/Base/UserControls/RecordInformation.ascx"
			dependencies(6) = "~/Interface/Base/UserControls/ServerIpDetails.ascx"
			dependencies(7) = "~/Interface/Base/UserControls/TabToolBar.ascx"
			__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
			__initialized = True
		End If
		' The value is in seconds, roughly 347 days, so the page is effectively free of the script
		' time limit.
		Me.Server.ScriptTimeout = 30000000
	End Sub

	Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
		Get
			Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
		End Get
	End Property

	Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
		Get
			' Returning False stops automatic binding of Page_Load-style methods by name.
			Return False
		End Get
	End Property

	Protected ReadOnly Property ApplicationInstance() As global_asax
		Get
			' The cast fails with InvalidCastException when the application instance is of a
			' different type.
			Return CType(Me.Context.ApplicationInstance, global_asax)
		End Get
	End Property

	<System.Diagnostics.DebuggerNonUserCode()> _
	Private Function __BuildControlServerIpDetails1() As interface_base_usercontrols_serveripdetails_ascx
		Dim userControl As interface_base_usercontrols_serveripdetails_ascx = New interface_base_usercontrols_serveripdetails_ascx()
		' Storing the control in ServerIpDetails1 before initialisation lets page code use the
		' same instance that goes into the tree.
		ServerIpDetails1 = userControl
		userControl.InitializeAsUserControl(Me.Page)
		userControl.ID = "ServerIpDetails1"
		Return userControl
	End Function

	<System.Diagnostics.DebuggerNonUserCode()> _
	Private Sub __BuildControlContent1(ByVal __ctrl As System.Web.UI.Control)
		Dim userControl As interface_base_usercontrols_serveripdetails_ascx
		Dim parser As System.Web.UI.IParserAccessor = __ctrl
		' The literals around the control reproduce the markup's indentation and line break in the
		' output.
		parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
		userControl = Me.__BuildControlServerIpDetails1()
		parser.AddParsedSubObject(userControl)
		parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> _
	Private Sub __BuildControlTree(ByVal __ctrl As interface_base_editserverip_aspx)
		__ctrl.Title = ""
		__ctrl.MasterPageFile = "~/App_Themes_Code/Default/Main.master"
		__ctrl.PageId = 23
		' Forces view state encryption for this page whatever its controls request.
		__ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
		__ctrl.MaintainScrollPositionOnPostBack = True
		' Culture setup runs before the template is registered, so controls built from the
		' template later see the chosen culture.
		Me.InitializeCulture()
		' This only registers the template. Its build method runs when the master page fills the
		' placeholder.
		Me.AddContentTemplate("ContentPlaceHolderMain", New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub FrameworkInitialize()
		MyBase.FrameworkInitialize()
		' The string resource must already be loaded by the constructor, since offset 0 refers
		' into it.
		Me.SetStringResourcePointer(__stringResource, 0)
		Me.__BuildControlTree(Me)
		' Registers the shared files with this request after the tree has been built.
		Me.AddWrappedFileDependencies(__fileDependencies)
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Overrides Function GetTypeHashCode() As Integer
		' A fixed type hash that ASP.NET relies on, among other things, when checking posted view
		' state. A different value rejects view state from pages rendered before the change.
		Return 967537687
	End Function

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
		MyBase.ProcessRequest(context)
	End Sub
End Class
End Namespace
