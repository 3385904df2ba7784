Namespace ASP

    <Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class interface_gamehosting_usercontrols_apisettings_ascx
        Inherits Global.Web.GameHosting.ApiSettings

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ApiSettings.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        '''<summary>
        '''Profile property.
        '''</summary>
        Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, Global.System.Web.Profile.DefaultProfile)
            End Get
        End Property

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        '''<summary>
        '''RadAjaxManager1 control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
            Dim ctrl As Global.Telerik.Web.UI.RadAjaxManagerProxy = New Global.Telerik.Web.UI.RadAjaxManagerProxy()
            Me.RadAjaxManager1 = ctrl
            ctrl.ID = "RadAjaxManager1"
            Return ctrl
        End Function

        '''<summary>
        '''LabelServerSelection control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelServerSelection() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelServerSelection = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelServerSelection"
            ctrl.Text = "Server Selection:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        '''<summary>
        '''DropDownListServerSelection control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListServerSelection() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListServerSelection = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListServerSelection"
            ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
            ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.ServerSelectionMethod"
            ctrl.ToolTip = "The method used to determine where the game and voice server will be installed.<p><b>Server with less slots</b>: The server with the least number of slots will be used.</p><p><b>Round robin</b>: The server with the longest time since the last game or voice server installation will be used.</p><p><b>CPU load balancing: </b>The server with the lowest average CPU usage will be used.</p>"
            Return ctrl
        End Function

        '''<summary>
        '''LabelServers control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelServers() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelServers = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelServers"
            ctrl.Text = "Servers:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        '''<summary>
        '''ListBoxServers control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlListBoxServers() As Global.TCAdmin.SDK.Web.UI.ListBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.ListBox = New Global.TCAdmin.SDK.Web.UI.ListBox()
            Me.ListBoxServers = ctrl
            ctrl.SkinID = "ListBox"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
            ctrl.ID = "ListBoxServers"
            ctrl.DataTextField = "Name"
            ctrl.DataValueField = "ServerId"
            ctrl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
            ctrl.Rows = 8
            ctrl.ToolTip = "Select the servers where the game and voice servers will be created. If you select [All Servers] new servers will be selected automatically."
            Return ctrl
        End Function

        '''<summary>
        '''LabelTeamspeakServerSelection control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamspeakServerSelection() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamspeakServerSelection = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTeamspeakServerSelection"
            ctrl.Text = "Teamspeak Selection:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        '''<summary>
        '''DropDownListTeamspeakServerSelection control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListTeamspeakServerSelection() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListTeamspeakServerSelection = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListTeamspeakServerSelection"
            ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
            ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.ServerSelectionMethod"
            ctrl.ToolTip = "The method used to determine where the Teamspeak voice server will be installed.<p><b>Server with less slots</b>: The Teamspeak server with the least number of slots will be used.</p><p><b>Round robin</b>: The Teamspeak server with the longest time since the last Teamspeak voice server installation will be used.</p><p>"
            Return ctrl
        End Function

        '''<summary>
        '''LabelTeamspeakServers control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamspeakServers() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamspeakServers = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTeamspeakServers"
            ctrl.Text = "Teamspeak Servers:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        '''<summary>
        '''ListBoxTeamspeakServers control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlListBoxTeamspeakServers() As Global.TCAdmin.SDK.Web.UI.ListBox
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.ListBox = New Global.TCAdmin.SDK.Web.UI.ListBox()
            Me.ListBoxTeamspeakServers = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
            ctrl.ID = "ListBoxTeamspeakServers"
            ctrl.DataTextField = "NameWithVersion"
            ctrl.DataValueField = "TeamSpeakId"
            ctrl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
            ctrl.Rows = 8
            ctrl.ToolTip = "Select the Teamspeak servers where the virtual servers will be created. If you select [All Teamspeak Servers] new Teamspeak servers will be selected automatically."
            Return ctrl
        End Function

        '''<summary>
        '''PanelAdminSettings control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelAdminSettings() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelAdminSettings = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelAdminSettings"
            ctrl.Visible = False
            Dim serverSelectionLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim serverSelectionList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim serversLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim serversList As Global.TCAdmin.SDK.Web.UI.ListBox
            Dim teamspeakSelectionLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim teamspeakSelectionList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim teamspeakServersLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim teamspeakServersList As Global.TCAdmin.SDK.Web.UI.ListBox
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">"))
            serverSelectionLabel = Me.__BuildControlLabelServerSelection()
            parser.AddParsedSubObject(serverSelectionLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            serverSelectionList = Me.__BuildControlDropDownListServerSelection()
            parser.AddParsedSubObject(serverSelectionList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName Top"">" & vbCrLf & "                "))
            serversLabel = Me.__BuildControlLabelServers()
            parser.AddParsedSubObject(serversLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
            serversList = Me.__BuildControlListBoxServers()
            parser.AddParsedSubObject(serversList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
            teamspeakSelectionLabel = Me.__BuildControlLabelTeamspeakServerSelection()
            parser.AddParsedSubObject(teamspeakSelectionLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
            teamspeakSelectionList = Me.__BuildControlDropDownListTeamspeakServerSelection()
            parser.AddParsedSubObject(teamspeakSelectionList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName Top"">" & vbCrLf & "                "))
            teamspeakServersLabel = Me.__BuildControlLabelTeamspeakServers()
            parser.AddParsedSubObject(teamspeakServersLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue Top"">" & vbCrLf & "                "))
            teamspeakServersList = Me.__BuildControlListBoxTeamspeakServers()
            parser.AddParsedSubObject(teamspeakServersList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf))
            Return ctrl
        End Function

        '''<summary>
        '''LabelGameServerPackage control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelGameServerPackage() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelGameServerPackage = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelGameServerPackage"
            ctrl.Text = "Package for Game Services:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        '''<summary>
        '''DropDownListGameServerPackage control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListGameServerPackage() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListGameServerPackage = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListGameServerPackage"
            ctrl.DataValueField = "UserPackageId"
            ctrl.DataTextField = "PackageName"
            ctrl.ToolTip = "The package used when creating a game service."
            Return ctrl
        End Function

        '''<summary>
        '''LabelVoiceServerPackage control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelVoiceServerPackage() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelVoiceServerPackage = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelVoiceServerPackage"
            ctrl.Text = "Package for Voice Services:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        '''<summary>
        '''DropDownListVoiceServerPackage control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListVoiceServerPackage() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListVoiceServerPackage = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListVoiceServerPackage"
            ctrl.DataValueField = "UserPackageId"
            ctrl.DataTextField = "PackageName"
            ctrl.ToolTip = "The package used when creating a voice service."
            Return ctrl
        End Function

        '''<summary>
        '''LabelTeamSpeakServerPackage control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelTeamSpeakServerPackage() As Global.TCAdmin.SDK.Web.UI.Label
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
            Me.LabelTeamSpeakServerPackage = ctrl
            ctrl.SkinID = "Label"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "LabelTeamSpeakServerPackage"
            ctrl.Text = "Package for Teamspeak Services:"
            ctrl.EnableViewState = False
            Return ctrl
        End Function

        '''<summary>
        '''DropDownListTeamSpeakServerPackage control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListTeamSpeakServerPackage() As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
            Me.DropDownListTeamSpeakServerPackage = ctrl
            ctrl.SkinID = "DropDownList"
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "DropDownListTeamSpeakServerPackage"
            ctrl.DataValueField = "UserPackageId"
            ctrl.DataTextField = "PackageName"
            ctrl.ToolTip = "The package used when creating a Teamspeak service."
            Return ctrl
        End Function

        '''<summary>
        '''PanelResellerSettings control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPanelResellerSettings() As Global.TCAdmin.SDK.Web.UI.Panel
            Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
            Me.PanelResellerSettings = ctrl
            ctrl.ApplyStyleSheetSkin(Me.Page)
            ctrl.ID = "PanelResellerSettings"
            ctrl.Visible = False
            Dim gamePackageLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim gamePackageList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim voicePackageLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim voicePackageList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim teamSpeakPackageLabel As Global.TCAdmin.SDK.Web.UI.Label
            Dim teamSpeakPackageList As Global.TCAdmin.SDK.Web.UI.DropDownList
            Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">"))
            gamePackageLabel = Me.__BuildControlLabelGameServerPackage()
            parser.AddParsedSubObject(gamePackageLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            gamePackageList = Me.__BuildControlDropDownListGameServerPackage()
            parser.AddParsedSubObject(gamePackageList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">"))
            voicePackageLabel = Me.__BuildControlLabelVoiceServerPackage()
            parser.AddParsedSubObject(voicePackageLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            voicePackageList = Me.__BuildControlDropDownListVoiceServerPackage()
            parser.AddParsedSubObject(voicePackageList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">"))
            teamSpeakPackageLabel = Me.__BuildControlLabelTeamSpeakServerPackage()
            parser.AddParsedSubObject(teamSpeakPackageLabel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
            teamSpeakPackageList = Me.__BuildControlDropDownListTeamSpeakServerPackage()
            parser.AddParsedSubObject(teamSpeakPackageList)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf))
            Return ctrl
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_apisettings_ascx)
            Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManager1()
            Dim adminPanel, resellerPanel As Global.TCAdmin.SDK.Web.UI.Panel
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(ajaxManager)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
            adminPanel = Me.__BuildControlPanelAdminSettings()
            parser.AddParsedSubObject(adminPanel)
            parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
            resellerPanel = Me.__BuildControlPanelResellerSettings()
            parser.AddParsedSubObject(resellerPanel)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub
    End Class
End Namespace
