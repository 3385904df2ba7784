Option Strict On
Option Explicit On


Imports Web.GameHosting
Namespace Global.ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
        Inherits Global.Web.GameHosting.GameDetails

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameDetails.ascx"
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
        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property

        '''<summary>
        '''SupportAutoEvents property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        '''<summary>
        '''ApplicationInstance property.
        '''</summary>
        '''<remarks>
        '''Auto-generated property.
        '''</remarks>
        Protected ReadOnly Property ApplicationInstance() As global_asax
            Get
                Return CType(Me.Context.ApplicationInstance, global_asax)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptBlock1() As Telerik.Web.UI.RadScriptBlock
            Dim __ctrl As Telerik.Web.UI.RadScriptBlock = New Telerik.Web.UI.RadScriptBlock()
            RadScriptBlock1 = __ctrl
            __ctrl.ID = "RadScriptBlock1"
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadScriptBlock1))
            Return __ctrl
        End Function

        Private Sub __RenderRadScriptBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "    window.SelectedExpressionField = """)
            __w.Write(TextBoxQueryPortExpression.ClientID)
            __w.Write(""";" & vbCrLf & "    window.SelectedCommandLineField = """)
            __w.Write(TextBoxDefaultCmdLine.ClientID)
            __w.Write(""";" & vbCrLf & vbCrLf & "    function overrideCommandLine(cbx) {" & vbCrLf & "        $get(""")
            __w.Write(TextBoxOverrideCommandLine.ClientID)
            __w.Write(""").disabled = !cbx.checked;" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabServiceInfo() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabServiceInfo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Service Information"
            __ctrl.PageViewID = "PageViewServiceInformation"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabServiceInfo")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabGameInfo() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabGameInfo = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Game Information"
            __ctrl.PageViewID = "PageViewGameInformation"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabGameInfo")
            __ctrl.Selected = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabGamePorts() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabGamePorts = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "IP & Ports"
            __ctrl.PageViewID = "PageViewGamePorts"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabGamePorts")
            __ctrl.Value = "GamePorts"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabFilesAndDirectories() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabFilesAndDirectories = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.PageViewID = "PageViewFilesAndDirectories"
            __ctrl.Text = "Files & Directories"
            __ctrl.Value = "FilesAndDirectories"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabFilesAndDirectories")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabGeneralSettings() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabGeneralSettings = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "General Settings"
            __ctrl.PageViewID = "PageViewGeneralSettings"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabGeneralSettings")
            __ctrl.Value = "GeneralSettings"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabCmdLines() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabCmdLines = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.PageViewID = "PageViewCmdLines"
            __ctrl.Text = "Commandlines"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabCmdLines")
            __ctrl.Value = "CmdLines"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabSteamSettings() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabSteamSettings = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.Text = "Steam Settings"
            __ctrl.PageViewID = "PageViewSteamSettings"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabSteamSettings")
            __ctrl.Value = "SteamSettings"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabPunkbusterSettings() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabPunkbusterSettings = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabPunkbusterSettings")
            __ctrl.PageViewID = "PageViewPunkbusterSettings"
            __ctrl.Text = "Punkbuster Settings"
            __ctrl.Value = "PunkbusterSettings"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabFileManager() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabFileManager = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.PageViewID = "PageViewFileManager"
            __ctrl.Text = "File Manager"
            __ctrl.Value = "FileManager"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabFileManager")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabTextConsole() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabTextConsole = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.PageViewID = "PageViewTextConsole"
            __ctrl.Text = "Text Console"
            __ctrl.Value = "TextConsole"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabTextConsole")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabWebConsole() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabWebConsole = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.PageViewID = "PageViewWebConsole"
            __ctrl.Text = "Web Console"
            __ctrl.Value = "WebConsole"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabWebConsole")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabFeaturePermissions() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabFeaturePermissions = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.PageViewID = "PageViewFeaturePermissions"
            __ctrl.Text = "Feature Permissions"
            __ctrl.Value = "FeaturePermissions"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabFeaturePermissions")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabIdentity() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabIdentity = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabIdentity")
            __ctrl.PageViewID = "PageViewIdentity"
            __ctrl.Text = "Run As"
            __ctrl.Value = "Identity"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabMailTemplates() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabMailTemplates = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabMailTemplates")
            __ctrl.PageViewID = "PageViewMailTemplates"
            __ctrl.Text = "Mail Templates"
            __ctrl.Value = "MailTemplates"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabFastDownload() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabFastDownload = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabFastDownload")
            __ctrl.PageViewID = "PageViewFastDownload"
            __ctrl.Text = "Fast Downloads"
            __ctrl.Value = "FastDownload"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabTemplates() As Telerik.Web.UI.RadTab
            Dim __ctrl As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            TabTemplates = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabTemplates")
            __ctrl.PageViewID = "PageViewTemplates"
            __ctrl.Text = "Templates"
            __ctrl.Value = "Templates"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim tabServiceInfoCtrl As Telerik.Web.UI.RadTab = __BuildControlTabServiceInfo()
            __ctrl.Add(tabServiceInfoCtrl)
            Dim tabTextConsoleCtrl, tabWebConsoleCtrl, tabFeaturePermissionsCtrl, tabIdentityCtrl, tabMailTemplatesCtrl, tabFastDownloadCtrl, tabTemplatesCtrl As Telerik.Web.UI.RadTab
            Dim tabGameInfoCtrl As Telerik.Web.UI.RadTab = __BuildControlTabGameInfo()
            __ctrl.Add(tabGameInfoCtrl)
            Dim tabGamePortsCtrl As Telerik.Web.UI.RadTab = __BuildControlTabGamePorts()
            __ctrl.Add(tabGamePortsCtrl)
            Dim tabFilesAndDirectoriesCtrl As Telerik.Web.UI.RadTab = __BuildControlTabFilesAndDirectories()
            __ctrl.Add(tabFilesAndDirectoriesCtrl)
            Dim tabGeneralSettingsCtrl As Telerik.Web.UI.RadTab = __BuildControlTabGeneralSettings()
            __ctrl.Add(tabGeneralSettingsCtrl)
            Dim tabCmdLinesCtrl As Telerik.Web.UI.RadTab = __BuildControlTabCmdLines()
            __ctrl.Add(tabCmdLinesCtrl)
            Dim tabSteamSettingsCtrl As Telerik.Web.UI.RadTab = __BuildControlTabSteamSettings()
            __ctrl.Add(tabSteamSettingsCtrl)
            Dim tabPunkbusterSettingsCtrl As Telerik.Web.UI.RadTab = __BuildControlTabPunkbusterSettings()
            __ctrl.Add(tabPunkbusterSettingsCtrl)
            Dim tabFileManagerCtrl As Telerik.Web.UI.RadTab = __BuildControlTabFileManager()
            __ctrl.Add(tabFileManagerCtrl)
            tabTextConsoleCtrl = __BuildControlTabTextConsole()
            __ctrl.Add(tabTextConsoleCtrl)
            tabWebConsoleCtrl = __BuildControlTabWebConsole()
            __ctrl.Add(tabWebConsoleCtrl)
            tabFeaturePermissionsCtrl = __BuildControlTabFeaturePermissions()
            __ctrl.Add(tabFeaturePermissionsCtrl)
            tabIdentityCtrl = __BuildControlTabIdentity()
            __ctrl.Add(tabIdentityCtrl)
            tabMailTemplatesCtrl = __BuildControlTabMailTemplates()
            __ctrl.Add(tabMailTemplatesCtrl)
            tabFastDownloadCtrl = __BuildControlTabFastDownload()
            __ctrl.Add(tabFastDownloadCtrl)
            tabTemplatesCtrl = __BuildControlTabTemplates()
            __ctrl.Add(tabTemplatesCtrl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStripGameDetails() As Telerik.Web.UI.RadTabStrip
            Dim __ctrl As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStripGameDetails = __ctrl
            __ctrl.SkinID = "RadTabStrip"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "RadTabStripGameDetails"
            __ctrl.MultiPageID = "RadMultiPageGameDetails"
            __ctrl.SelectedIndex = 1
            __ctrl.ValidationGroup = "GameSettings"
            __ctrl.PerTabScrolling = True
            __BuildControl__control2(__ctrl.Tabs)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
            Dim __ctrl As interface_base_usercontrols_tabtoolbar_ascx = New interface_base_usercontrols_tabtoolbar_ascx()
            TabToolBar1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "TabToolBar1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelServer() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelServer = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelServer"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Server:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
            Dim __ctrl As interface_base_usercontrols_objectselection_servers_ascx = New interface_base_usercontrols_objectselection_servers_ascx()
            Servers1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "Servers1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelOwner() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelOwner = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelOwner"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Owner:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim labelOwnerCtrl As TCAdmin.SDK.Web.UI.Label
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            labelOwnerCtrl = __BuildControlLabelOwner()
            __parser.AddParsedSubObject(labelOwnerCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUsers1() As interface_base_usercontrols_objectselection_users_ascx
            Dim __ctrl As interface_base_usercontrols_objectselection_users_ascx = New interface_base_usercontrols_objectselection_users_ascx()
            Users1 = __ctrl
            __ctrl.InitializeAsUserControl(Me.Page)
            __ctrl.ID = "Users1"
            __ctrl.EnableShowAll = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
            Dim users1Ctrl As interface_base_usercontrols_objectselection_users_ascx
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            users1Ctrl = __BuildControlUsers1()
            __parser.AddParsedSubObject(users1Ctrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim nameCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control4()
            __ctrl.Add(nameCell)
            Dim valueCell As System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control5()
            __ctrl.Add(valueCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTRServiceOwner() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
            TRServiceOwner = __ctrl
            __ctrl.ID = "TRServiceOwner"
            __BuildControl__control3(__ctrl.Cells)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelGame() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelGame = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelGame"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Game:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListGame() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListGame = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListGame"
            __ctrl.AutoPostBack = True
            __ctrl.DataTextField = "Name"
            __ctrl.DataValueField = "GameId"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelExecutable() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelExecutable = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelExecutable"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Executable File:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxExecutable() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxExecutable = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxExecutable"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The path to the service's  executable file."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelWorkingDir() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelWorkingDir = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelWorkingDir"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Working Directory:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxWorkingDir() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxWorkingDir = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxWorkingDir"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The path to the working directory. This is usually the folder where the executable file is located."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelRootDir() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelRootDir = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelRootDir"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Root Directory:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTextBoxRootDir() As TCAdmin.SDK.Web.UI.TextBox
            Dim __ctrl As TCAdmin.SDK.Web.UI.TextBox = New TCAdmin.SDK.Web.UI.TextBox()
            TextBoxRootDir = __ctrl
            __ctrl.SkinID = "TextBox"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "TextBoxRootDir"
            __ctrl.MaxLength = 255
            __ctrl.ToolTip = "The path to the root directory."
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelStartup() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelStartup = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelStartup"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Startup:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListStartup() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListStartup = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListStartup"
            __ctrl.EnumAssembly = "TCAdmin.SDK"
            __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ServiceStartup"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlLabelPriority() As TCAdmin.SDK.Web.UI.Label
            Dim __ctrl As TCAdmin.SDK.Web.UI.Label = New TCAdmin.SDK.Web.UI.Label()
            LabelPriority = __ctrl
            __ctrl.SkinID = "Label"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "LabelPriority"
            __ctrl.EnableViewState = False
            __ctrl.Text = "Priority:"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
            Dim labelPriorityCtrl As TCAdmin.SDK.Web.UI.Label
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            labelPriorityCtrl = __BuildControlLabelPriority()
            __parser.AddParsedSubObject(labelPriorityCtrl)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDropDownListPriority() As TCAdmin.SDK.Web.UI.DropDownList
            Dim __ctrl As TCAdmin.SDK.Web.UI.DropDownList = New TCAdmin.SDK.Web.UI.DropDownList()
            DropDownListPriority = __ctrl
            __ctrl.SkinID = "DropDownList"
            __ctrl.ApplyStyleSheetSkin(Me.Page)
            __ctrl.ID = "DropDownListPriority"
            __ctrl.EnumAssembly = "TCAdmin.SDK"
            __ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.ProcessPriorityClass"
            Return __ctrl
        End Function
    End Class
End Namespace
