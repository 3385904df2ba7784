Option Strict On
Option Explicit On

Imports Web.GameHosting
Namespace Global.ASP
Partial Public Class interface_gamehosting_usercontrols_gamedetails_ascx
    Inherits Global.Web.GameHosting.GameDetails

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidatorName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorName = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorName"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxName"
        ctrl.ValidationGroup = "GameSettings"
        ctrl.ErrorMessage = "The game's name is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelShortName() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelShortName = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelShortName"
        ctrl.EnableViewState = False
        ctrl.Text = "Short Name:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTextBoxShortName() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxShortName = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxShortName"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The short name used to identify the game."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRequiredFieldValidatorShortName() As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator = New Global.TCAdmin.SDK.Web.UI.RequiredFieldValidator()
        Me.RequiredFieldValidatorShortName = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RequiredFieldValidatorShortName"
        ctrl.Display = Global.System.Web.UI.WebControls.ValidatorDisplay.Dynamic
        ctrl.ControlToValidate = "TextBoxShortName"
        ctrl.ValidationGroup = "GameSettings"
        ctrl.ErrorMessage = "The game's short name is required."
        ctrl.SetFocusOnError = True
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelOperatingSystem() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelOperatingSystem = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelOperatingSystem"
        ctrl.EnableViewState = False
        ctrl.Text = "Operating System:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownOperatingSystem() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownOperatingSystem = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownOperatingSystem"
        ctrl.EnumAssembly = "TCAdmin.SDK"
        ctrl.EnumType = "TCAdmin.SDK.Resources.Objects.OperatingSystem"
        ctrl.ToolTip = "The operating system where this game can be installed."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelMinSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMinSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMinSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "Min Slots:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxMinSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMinSlots = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxMinSlots"
        ctrl.ToolTip = "The minimum number of slots supported by this game."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelMaxSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMaxSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMaxSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "Max Slots:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxMaxSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxMaxSlots = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxMaxSlots"
        ctrl.ToolTip = "The maximum number of slots supported by this game. Set to 0 for no limit."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelDefaultSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelDefaultSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelDefaultSlots"
        ctrl.EnableViewState = False
        ctrl.Text = "Default Slots:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlNumericTextBoxDefaultSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.NumericTextBox = New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        Me.NumericTextBoxDefaultSlots = ctrl
        ctrl.SkinID = "NumericTextBoxUInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxDefaultSlots"
        ctrl.ToolTip = "The default number of slots shown when creating this game."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxShowInCreateList() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxShowInCreateList = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxShowInCreateList"
        ctrl.Text = "Show in create list"
        ctrl.ToolTip = "Enable if you want the game to show up in the games available for auto setup. The game files must exist in the specified folder or file."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxIsVoiceServer() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxIsVoiceServer = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxIsVoiceServer"
        ctrl.AutoPostBack = True
        ctrl.Text = "Is a voice server"
        ctrl.ToolTip = "Specifies if the game server will show up under the voices services list instead of the game services list."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxIsGameTemplate() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxIsGameTemplate = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxIsGameTemplate"
        ctrl.AutoPostBack = True
        ctrl.Text = "Can be used as a game template"
        ctrl.ToolTip = "Enable if you want other games to use some or all of this game's settings. This allows you to update all the common settings for an engine or games with multiple configurations in a single place."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control26() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxCreateSymlink() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxCreateSymlink = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxCreateSymlink"
        ctrl.AutoPostBack = True
        ctrl.Text = "Create symbolic link"
        ctrl.ToolTip = "Enable if you want to create a symbolic link of the game folder instead of copying the folder. Enabling this feature disables other features that modifies the game files like mods, map packs, steam update, etc."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control27() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        DirectCast(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim checkBox As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        checkBox = Me.__BuildControlCheckBoxCreateSymlink()
        parser.AddParsedSubObject(checkBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control25(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control26()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control27()
        __ctrl.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTRCreateSymlink() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        Me.TRCreateSymlink = ctrl
        ctrl.ID = "TRCreateSymlink"
        ctrl.Visible = False
        Me.__BuildControl__control25(ctrl.Cells)
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCheckBoxExcludeFromLoadBalancing() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.CheckBox = New Global.TCAdmin.SDK.Web.UI.CheckBox()
        Me.CheckBoxExcludeFromLoadBalancing = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxExcludeFromLoadBalancing"
        ctrl.Text = "Exclude from load balancing"
        ctrl.ToolTip = "Enable if you want this game to be excluded from the load balancing server selection."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelQueryAndRcon() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelQueryAndRcon = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelQueryAndRcon"
        ctrl.EnableViewState = False
        ctrl.Text = "Query and RCON Protocols"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDropDownListQueryProtocol() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.DropDownList = New Global.TCAdmin.SDK.Web.UI.DropDownList()
        Me.DropDownListQueryProtocol = ctrl
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListQueryProtocol"
        ctrl.AutoPostBack = True
        ctrl.ToolTip = "Select the type of query used to get the status of the game server. If there is no compatible query try using 'Config file parser'. This will attempt to read server rules directly from the game's config files."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelHostNameServerVariable() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelHostNameServerVariable = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelHostNameServerVariable"
        ctrl.EnableViewState = False
        ctrl.Text = "Hostname Rule:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTextBoxHostNameServerVariable() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxHostNameServerVariable = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxHostNameServerVariable"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The name of the server variable used to determine the hostname. If the config editor is enabled for the main config file you may use 'HostName'."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelMapServerVariable() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelMapServerVariable = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelMapServerVariable"
        ctrl.EnableViewState = False
        ctrl.Text = "Map Rule:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTextBoxMapServerVariable() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxMapServerVariable = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxMapServerVariable"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The name of the server variable used to determine the map."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelSlotsServerVariable() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSlotsServerVariable = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSlotsServerVariable"
        ctrl.EnableViewState = False
        ctrl.Text = "Slots Rule:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTextBoxSlotsServerVariable() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxSlotsServerVariable = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxSlotsServerVariable"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The name of the server variable used to determine the slots. If the config editor is enabled for the main config file you may use 'Service.Slots'."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPlaceHolderConfigFileParser() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderConfigFileParser = ctrl
        ctrl.ID = "PlaceHolderConfigFileParser"
        ctrl.Visible = False
        Dim labelHostName As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxHostName As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelMap As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxMap As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim labelSlots As Global.TCAdmin.SDK.Web.UI.Label
        Dim textBoxSlots As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelHostName = Me.__BuildControlLabelHostNameServerVariable()
        parser.AddParsedSubObject(labelHostName)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        textBoxHostName = Me.__BuildControlTextBoxHostNameServerVariable()
        parser.AddParsedSubObject(textBoxHostName)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelMap = Me.__BuildControlLabelMapServerVariable()
        parser.AddParsedSubObject(labelMap)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        textBoxMap = Me.__BuildControlTextBoxMapServerVariable()
        parser.AddParsedSubObject(textBoxMap)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        labelSlots = Me.__BuildControlLabelSlotsServerVariable()
        parser.AddParsedSubObject(labelSlots)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        textBoxSlots = Me.__BuildControlTextBoxSlotsServerVariable()
        parser.AddParsedSubObject(textBoxSlots)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf))
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelPrivateServerVariable() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPrivateServerVariable = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPrivateServerVariable"
        ctrl.EnableViewState = False
        ctrl.Text = "Private Rule:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTextBoxPrivateServerVariable() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxPrivateServerVariable = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxPrivateServerVariable"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The name of the server variable used to determine if the game server is private. If you don't know this value create a private game server and check the current activity page's server variables tab."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLabelPrivateServerVariableValue() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelPrivateServerVariableValue = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelPrivateServerVariableValue"
        ctrl.EnableViewState = False
        ctrl.Text = "Private Rule Value:"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTextBoxPrivateServerVariableValue() As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim ctrl As Global.TCAdmin.SDK.Web.UI.TextBox = New Global.TCAdmin.SDK.Web.UI.TextBox()
        Me.TextBoxPrivateServerVariableValue = ctrl
        ctrl.SkinID = "TextBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "TextBoxPrivateServerVariableValue"
        ctrl.MaxLength = 25
        ctrl.ToolTip = "The value of the server variable used to determine if the game server is private. If you don't know this value create a private game server and check the current activity page's server variables tab."
        Return ctrl
    End Function
End Class
End Namespace
