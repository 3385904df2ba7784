Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_gameguide_ascx
    Inherits Global.Web.GameHosting.GameGuide

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameGuide.ascx"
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

    '''<summary>
    '''SupportAutoEvents property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return false
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelStepInfo() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelStepInfo = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelStepInfo"
        ctrl.HtmlEncode = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder1() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder1 = ctrl
        ctrl.ID = "PlaceHolder1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelServer() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelServer = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServer"
        ctrl.Text = "Server:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlServers1() As interface_base_usercontrols_objectselection_servers_ascx
        Dim ctrl As interface_base_usercontrols_objectselection_servers_ascx = New interface_base_usercontrols_objectselection_servers_ascx()
        Me.Servers1 = ctrl
        ctrl.InitializeAsUserControl(Me.Page)
        ctrl.ID = "Servers1"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AddEmptyItem", "true")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("UseDefaultDataSource", "false")
        ctrl.AutoDataBind = False
        ctrl.ToolTip = "Select the server where the game files are located."
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGameFolder() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameFolder = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameFolder"
        ctrl.Text = "Game Folder:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGameFilesPath() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGameFilesPath = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameFilesPath"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListGameFolder() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListGameFolder = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListGameFolder"
        ctrl.DataValueField = "FullName"
        ctrl.DataTextField = "Name"
        ctrl.ToolTip = "Select the folder where the game files are located."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder2() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder2 = ctrl
        ctrl.ID = "PlaceHolder2"
        ctrl.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("       " & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim serverLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelServer()
        parser.AddParsedSubObject(serverLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim serverSelection As interface_base_usercontrols_objectselection_servers_ascx = Me.__BuildControlServers1()
        parser.AddParsedSubObject(serverSelection)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("  " & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim gameFolderLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameFolder()
        parser.AddParsedSubObject(gameFolderLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim gameFilesPathLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGameFilesPath()
        parser.AddParsedSubObject(gameFilesPathLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        Dim gameFolderList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListGameFolder()
        parser.AddParsedSubObject(gameFolderList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelExecutable() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelExecutable = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelExecutable"
        ctrl.Text = "Executable:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListExecutable() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListExecutable = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListExecutable"
        ctrl.ToolTip = "Select the game's executable."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelCommandLine() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelCommandLine = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelCommandLine"
        ctrl.Text = "Commandline:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxCommandLine() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxCommandLine = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxCommandLine"
        ctrl.ToolTip = "Enter the game's commandline. Replace the IP, ports and other values with the variables specified above."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder3() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder3 = ctrl
        ctrl.ID = "PlaceHolder3"
        ctrl.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim executableLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelExecutable()
        parser.AddParsedSubObject(executableLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim executableList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListExecutable()
        parser.AddParsedSubObject(executableList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">"))
        Dim commandLineLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelCommandLine()
        parser.AddParsedSubObject(commandLineLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue"">"))
        Dim commandLineTextBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxCommandLine()
        parser.AddParsedSubObject(commandLineTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelConfigFile() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelConfigFile = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelConfigFile"
        ctrl.Text = "Configuration File:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListConfigFile() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListConfigFile = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListConfigFile"
        ctrl.ToolTip = "Select the game's main configuration file."
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelConfigFileContents() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelConfigFileContents = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelConfigFileContents"
        ctrl.Text = "Contents:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlTextBoxConfigFileContents() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxConfigFileContents = ctrl
        ctrl.SkinID = "TextAreaLargeScript"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxConfigFileContents"
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ctrl.ToolTip = "Replace the IP, ports and other values with the variables specified above."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder4() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder4 = ctrl
        ctrl.ID = "PlaceHolder4"
        ctrl.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim configFileLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelConfigFile()
        parser.AddParsedSubObject(configFileLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim configFileList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListConfigFile()
        parser.AddParsedSubObject(configFileList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName Top"">"))
        Dim configFileContentsLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelConfigFileContents()
        parser.AddParsedSubObject(configFileContentsLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "            <td class=""FieldValue Top"" style=""width:500px;"">"))
        Dim configFileContentsTextBox As Global.TCAdmin.SDK.Web.UI.TextBox = Me.__BuildControlTextBoxConfigFileContents()
        parser.AddParsedSubObject(configFileContentsTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelGamePort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelGamePort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGamePort"
        ctrl.EnableViewState = False
        ctrl.Text = "Game Port:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNumericTextBoxGamePort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxGamePort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxGamePort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The default game port used by the game server."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelQueryPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryPort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryPort"
        ctrl.EnableViewState = False
        ctrl.Text = "Query Port:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNumericTextBoxQueryPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxQueryPort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxQueryPort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The default query port used by the game server."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelRconPort() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelRconPort = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelRconPort"
        ctrl.EnableViewState = False
        ctrl.Text = "RCon Port:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlNumericTextBoxRConPort() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxRConPort = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxRConPort"
        ctrl.EmptyMessage = "0"
        ctrl.ToolTip = "The default rcon port used by the game server."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlLabelQueryProtocol() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryProtocol = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryProtocol"
        ctrl.EnableViewState = False
        ctrl.Text = "Query Protocol:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlDropDownListQueryProtocol() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListQueryProtocol = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListQueryProtocol"
        ctrl.ToolTip = "Select the type of query used to get the status of the game server. If there is no compatible query try using 'Config file parser'. This will attempt to read server rules directly from the game's config files."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolder5() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolder5 = ctrl
        ctrl.ID = "PlaceHolder5"
        ctrl.Visible = False
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim gamePortLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelGamePort()
        parser.AddParsedSubObject(gamePortLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim gamePortTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxGamePort()
        parser.AddParsedSubObject(gamePortTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim queryPortLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelQueryPort()
        parser.AddParsedSubObject(queryPortLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim queryPortTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxQueryPort()
        parser.AddParsedSubObject(queryPortTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim rconPortLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelRconPort()
        parser.AddParsedSubObject(rconPortLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim rconPortTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = Me.__BuildControlNumericTextBoxRConPort()
        parser.AddParsedSubObject(rconPortTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""FieldName"">" & vbCrLf & "                "))
        Dim queryProtocolLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelQueryProtocol()
        parser.AddParsedSubObject(queryProtocolLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "            <td class=""FieldValue"">" & vbCrLf & "                "))
        Dim queryProtocolList As Global.TCAdmin.SDK.Web.UI.DropDownList = Me.__BuildControlDropDownListQueryProtocol()
        parser.AddParsedSubObject(queryProtocolList)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlMessage1() As Global.TCAdmin.SDK.Web.UI.Message
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Message = New Global.TCAdmin.SDK.Web.UI.Message()
        Me.Message1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "Message1"
        ctrl.UseToolTip = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlButtonBack() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonBack = ctrl
        ctrl.SkinID = "NormalButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonBack"
        ctrl.Text = "Back"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlButtonNext() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonNext = ctrl
        ctrl.SkinID = "NormalButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonNext"
        ctrl.Text = "Next"
        ctrl.DefaultButton = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlButtonFinish() As Global.TCAdmin.SDK.Web.UI.Button
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Button = New Global.TCAdmin.SDK.Web.UI.Button()
        Me.ButtonFinish = ctrl
        ctrl.SkinID = "SaveButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "ButtonFinish"
        ctrl.Text = "Finish"
        ctrl.Visible = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHyperLinkAdvanced() As Global.TCAdmin.SDK.Web.UI.HyperLink
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.HyperLink = New Global.TCAdmin.SDK.Web.UI.HyperLink()
        Me.HyperLinkAdvanced = ctrl
        ctrl.SkinID = "HyperLinkCommand"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "HyperLinkAdvanced"
        ctrl.Text = "[ Go to Advanced Configuration ]"
        ctrl.NavigateUrl = "~/Interface/GameHosting/CreateGame.aspx"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelButtons() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelButtons = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelButtons"
        ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <p>"))
        Dim message As Global.TCAdmin.SDK.Web.UI.Message = Me.__BuildControlMessage1()
        parser.AddParsedSubObject(message)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</p>" & vbCrLf & "                    "))
        Dim backButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonBack()
        parser.AddParsedSubObject(backButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Dim nextButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonNext()
        parser.AddParsedSubObject(nextButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        Dim finishButton As Global.TCAdmin.SDK.Web.UI.Button = Me.__BuildControlButtonFinish()
        parser.AddParsedSubObject(finishButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <p>"))
        Dim advancedLink As Global.TCAdmin.SDK.Web.UI.HyperLink = Me.__BuildControlHyperLinkAdvanced()
        parser.AddParsedSubObject(advancedLink)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</p>" & vbCrLf & "                "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlPanelConfiguration() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Panel = New Global.TCAdmin.SDK.Web.UI.Panel()
        Me.PanelConfiguration = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "PanelConfiguration"
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    <table border=""0"" cellpadding=""0"" cellspacing=""0"" class=""Table"">" & vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"">" & vbCrLf & "                "))
        Dim stepInfoLabel As Global.TCAdmin.SDK.Web.UI.Label = Me.__BuildControlLabelStepInfo()
        parser.AddParsedSubObject(stepInfoLabel)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(542, 380, True))
        Dim placeHolderStep1 As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolder1()
        parser.AddParsedSubObject(placeHolderStep1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim placeHolderStep2 As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolder2()
        parser.AddParsedSubObject(placeHolderStep2)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim placeHolderStep3 As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolder3()
        parser.AddParsedSubObject(placeHolderStep3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim placeHolderStep4 As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolder4()
        parser.AddParsedSubObject(placeHolderStep4)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim placeHolderStep5 As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolder5()
        parser.AddParsedSubObject(placeHolderStep5)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        <tr>" & vbCrLf & "            <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "        <tr>" & vbCrLf & "            <td colspan=""2"">" & vbCrLf & "                "))
        Dim buttonsPanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelButtons()
        parser.AddParsedSubObject(buttonsPanel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            </td>" & vbCrLf & "        </tr>" & vbCrLf & "    </table>" & vbCrLf & "</div>" & vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gameguide_ascx)
        Dim configurationPanel As Global.TCAdmin.SDK.Web.UI.Panel = Me.__BuildControlPanelConfiguration()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(configurationPanel)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
