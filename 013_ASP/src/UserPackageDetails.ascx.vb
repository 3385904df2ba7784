' Builds the user package details control, an HTML table with a spacer row and two rows whose
' value cells hold one checkbox each. The first checkbox limits game servers and the second limits
' voice servers to the reseller's assigned IPs. The constructor caches the string resource in
' shared fields on first construction, and FrameworkInitialize passes it on before building the
' tree. The tree alternates literal markup with the two checkboxes. Each literal opens or closes
' rows and cells around a checkbox, so the table markup only balances when every piece is added in
' this order.
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Web.UI

Namespace ASP
	<System.Runtime.CompilerServices.CompilerGlobalScope()> _
	Partial Public Class interface_gamehosting_usercontrols_userpackagedetails_ascx
		Inherits Web.GameHosting.UserPackageDetails

		''' <summary>
		''' Shared by every instance; only the first constructor reads the string resource.
		''' </summary>
		Private Shared __initialized As Boolean
		Private Shared __stringResource As Object

		<System.Diagnostics.DebuggerNonUserCode()> _
		Public Sub New()
			Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/UserPackageDetails.ascx"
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
		''' False turns off automatic name-based event wiring for this control.
		''' </summary>
		Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
			Get
				Return False
			End Get
		End Property

		<System.Diagnostics.DebuggerNonUserCode()> _
		Private Function __BuildControlCheckBoxUseIpsForGameServers() As TCAdmin.SDK.Web.UI.CheckBox
			Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
			' The base class field is assigned before configuration, so it holds the same checkbox
			' that is added to the tree.
			Me.CheckBoxUseIpsForGameServers = ctrl
			' The skin is applied before Text and ToolTip are set, so the values set here override
			' any skin values.
			ctrl.ApplyStyleSheetSkin(Me.Page)
			ctrl.ID = "CheckBoxUseIpsForGameServers"
			ctrl.Text = "Only use assigned IPs for game servers"
			ctrl.ToolTip = "Use the assigned IPs for creating game servers. The reseller will only be able to create game servers on the servers where he owns an IP."
			Return ctrl
		End Function

		<System.Diagnostics.DebuggerNonUserCode()> _
		Private Function __BuildControlCheckBoxUseIpsForVoiceServers() As TCAdmin.SDK.Web.UI.CheckBox
			Dim ctrl As New TCAdmin.SDK.Web.UI.CheckBox()
			Me.CheckBoxUseIpsForVoiceServers = ctrl
			ctrl.ApplyStyleSheetSkin(Me.Page)
			ctrl.ID = "CheckBoxUseIpsForVoiceServers"
			ctrl.Text = "Only use assigned IPs for voice servers"
			ctrl.ToolTip = "Use the assigned IPs for creating voice servers. The reseller will only be able to create voice servers on the servers where he owns an IP."
			Return ctrl
		End Function

		<System.Diagnostics.DebuggerNonUserCode()> _
		Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_userpackagedetails_ascx)
			Dim gameServersBox, voiceServersBox As TCAdmin.SDK.Web.UI.CheckBox
			Dim parser As System.Web.UI.IParserAccessor = __ctrl
			' Opens the table, a spacer row spanning both columns, and the first row. Its
			' FieldName cell stays empty and the checkbox goes in the FieldValue cell.
			parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
			gameServersBox = __BuildControlCheckBoxUseIpsForGameServers()
			parser.AddParsedSubObject(gameServersBox)
			' Closes the first row and opens the second with the same empty-label layout.
			parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
			voiceServersBox = __BuildControlCheckBoxUseIpsForVoiceServers()
			parser.AddParsedSubObject(voiceServersBox)
			' Closes the last cell, row and table. Dropping a checkbox also means dropping its
			' matching row markup, or the table stays unbalanced.
			parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>"))
		End Sub

		<System.Diagnostics.DebuggerNonUserCode()> _
		Protected Overrides Sub FrameworkInitialize()
			MyBase.FrameworkInitialize()
			Me.SetStringResourcePointer(__stringResource, 0)
			' Must follow SetStringResourcePointer, because the tree is built only after the
			' resource is set.
			__BuildControlTree(Me)
		End Sub

#End Region

	End Class
End Namespace
