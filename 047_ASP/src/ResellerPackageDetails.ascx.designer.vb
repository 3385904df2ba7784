Option Strict On
Option Explicit On


Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_resellerpackagedetails_ascx
    Inherits Global.Web.GameHosting.ResellerPackageDetails

    Private Shared __initialized As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/ResellerPackageDetails.ascx"
        If Not __initialized Then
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

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManagerProxy
        Dim ctrl As New Global.Telerik.Web.UI.RadAjaxManagerProxy()
        RadAjaxManager1 = ctrl
        ctrl.ID = "RadAjaxManager1"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGames() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelGames = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGames"
        ctrl.Text = "Game Servers:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxGameServers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBoxGameServers = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.ID = "ListBoxGameServers"
        ctrl.DataTextField = "NameWithOperatingSystem"
        ctrl.DataValueField = "GameId"
        ctrl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.Rows = 8
        ctrl.ToolTip = "Select the game servers that are available in this package."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoices() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelVoices = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoices"
        ctrl.Text = "Voice Servers:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxVoiceServers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBoxVoiceServers = ctrl
        ctrl.SkinID = "ListBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-width:300px")
        ctrl.ID = "ListBoxVoiceServers"
        ctrl.DataTextField = "NameWithOperatingSystem"
        ctrl.DataValueField = "GameId"
        ctrl.SelectionMode = Global.System.Web.UI.WebControls.ListSelectionMode.Multiple
        ctrl.Rows = 8
        ctrl.ToolTip = "Select the voice servers that are available in this package."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServerSelection() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServerSelection = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServerSelection"
        ctrl.Text = "Server Selection:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListServerSelection() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListServerSelection = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListServerSelection"
        ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
        ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.ServerSelectionMethod"
        ctrl.ToolTip = "The method used to determine where the game and voice server will be installed.<p><b>Server with less slots</b>: The server with the least number of slots will be used.</p><p><b>Round robin</b>: The server with the longest time since the last game or voice server installation will be used.</p><p><b>CPU load balancing: </b>The server with the lowest average CPU usage will be used.</p>"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelServers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelServers = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelServers"
        ctrl.Text = "Servers:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxServers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBoxServers = ctrl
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckBoxEnableTeamspeakReselling() As Global.TCAdmin.SDK.Web.UI.CheckBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.CheckBox()
        CheckBoxEnableTeamspeakReselling = ctrl
        ctrl.SkinID = "CheckBox"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "CheckBoxEnableTeamspeakReselling"
        ctrl.Text = "Enable Teamspeak reselling"
        ctrl.ToolTip = "Enable the reselling of Teamspeak voice servers in this package."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTeamspeakServerSelection() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelTeamspeakServerSelection = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelTeamspeakServerSelection"
        ctrl.Text = "Teamspeak Selection:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListTeamspeakServerSelection() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListTeamspeakServerSelection = ctrl
        ctrl.SkinID = "DropDownList"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "DropDownListTeamspeakServerSelection"
        ctrl.EnumAssembly = "TCAdmin.GameHosting.SDK"
        ctrl.EnumType = "TCAdmin.GameHosting.SDK.Resources.Objects.ServerSelectionMethod"
        ctrl.ToolTip = "The method used to determine where the Teamspeak voice server will be installed.<p><b>Server with less slots</b>: The Teamspeak server with the least number of slots will be used.</p><p><b>Round robin</b>: The Teamspeak server with the longest time since the last Teamspeak voice server installation will be used.</p><p>"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTeamspeakServers() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelTeamspeakServers = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelTeamspeakServers"
        ctrl.Text = "Teamspeak Servers:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlListBoxTeamspeakServers() As Global.TCAdmin.SDK.Web.UI.ListBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.ListBox()
        ListBoxTeamspeakServers = ctrl
        ctrl.SkinID = "ListBox"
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

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSlotsType() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSlotsType = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSlotsType"
        ctrl.Text = "Slots Type:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonAllSharedSlots() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonAllSharedSlots = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonAllSharedSlots"
        ctrl.Text = "Shared slots"
        ctrl.GroupName = "SlotsType"
        ctrl.AutoPostBack = True
        ctrl.ToolTip = "The assigned slots are shared among all game and voice servers including Teamspeak."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonSeparateGameVoiceSlots() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonSeparateGameVoiceSlots = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonSeparateGameVoiceSlots"
        ctrl.Text = "Separate game and voice slots"
        ctrl.GroupName = "SlotsType"
        ctrl.AutoPostBack = True
        ctrl.ToolTip = "Assign separate slots for game and voice servers. Teamspeak voice servers use regular voice slots."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonAllSeparateSlots() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonAllSeparateSlots = ctrl
        ctrl.SkinID = "RadioButton"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "RadioButtonAllSeparateSlots"
        ctrl.Text = "All separate slots"
        ctrl.GroupName = "SlotsType"
        ctrl.AutoPostBack = True
        ctrl.ToolTip = "Assign separate slots for game, voice and Teamspeak servers."
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelSharedSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSharedSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelSharedSlots"
        ctrl.Text = "Shared Slots:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSharedSlotsNameCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSharedSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxSharedSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxSharedSlots = ctrl
        ctrl.SkinID = "NumericTextBoxMaxInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxSharedSlots"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSharedSlotsValueCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxSharedSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlSharedSlotsCells(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlSharedSlotsNameCell()
        cells.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlSharedSlotsValueCell()
        cells.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRSharedSlots() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRSharedSlots = row
        row.ID = "TRSharedSlots"
        __BuildControlSharedSlotsCells(row.Cells)
        Return row
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelGameSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelGameSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelGameSlots"
        ctrl.Text = "Game Slots:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGameSlotsNameCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelGameSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxGameSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxGameSlots = ctrl
        ctrl.SkinID = "NumericTextBoxMaxInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxGameSlots"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGameSlotsValueCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxGameSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlGameSlotsCells(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlGameSlotsNameCell()
        cells.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlGameSlotsValueCell()
        cells.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRGameSlots() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRGameSlots = row
        row.ID = "TRGameSlots"
        __BuildControlGameSlotsCells(row.Cells)
        Return row
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelVoiceSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelVoiceSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelVoiceSlots"
        ctrl.Text = "Voice Slots:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVoiceSlotsNameCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelVoiceSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxVoiceSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxVoiceSlots = ctrl
        ctrl.SkinID = "NumericTextBoxMaxInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxVoiceSlots"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlVoiceSlotsValueCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxVoiceSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlVoiceSlotsCells(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlVoiceSlotsNameCell()
        cells.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlVoiceSlotsValueCell()
        cells.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRVoiceSlots() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRVoiceSlots = row
        row.ID = "TRVoiceSlots"
        __BuildControlVoiceSlotsCells(row.Cells)
        Return row
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelTeamspeakSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelTeamspeakSlots = ctrl
        ctrl.SkinID = "Label"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "LabelTeamspeakSlots"
        ctrl.Text = "Teamspeak Slots:"
        ctrl.EnableViewState = False
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTeamspeakSlotsNameCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTeamspeakSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(label)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlNumericTextBoxTeamspeakSlots() As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim ctrl As New Global.TCAdmin.SDK.Web.UI.NumericTextBox()
        NumericTextBoxTeamspeakSlots = ctrl
        ctrl.SkinID = "NumericTextBoxMaxInt"
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "NumericTextBoxTeamspeakSlots"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTeamspeakSlotsValueCell() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim textBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox = __BuildControlNumericTextBoxTeamspeakSlots()
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        Return cell
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTeamspeakSlotsCells(ByVal cells As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlTeamspeakSlotsNameCell()
        cells.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControlTeamspeakSlotsValueCell()
        cells.Add(valueCell)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTRTeamspeakSlots() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRTeamspeakSlots = row
        row.ID = "TRTeamspeakSlots"
        __BuildControlTeamspeakSlotsCells(row.Cells)
        Return row
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<table cellspacing=""0"" cellpadding=""0"" border=""0"" class=""Table"">" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            "))
        Dim labelGamesCtrl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelGames()
        parser.AddParsedSubObject(labelGamesCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim listBoxGameServersCtrl As Global.TCAdmin.SDK.Web.UI.ListBox = __BuildControlListBoxGameServers()
        parser.AddParsedSubObject(listBoxGameServersCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            "))
        Dim labelVoicesCtrl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelVoices()
        parser.AddParsedSubObject(labelVoicesCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim listBoxVoiceServersCtrl As Global.TCAdmin.SDK.Web.UI.ListBox = __BuildControlListBoxVoiceServers()
        parser.AddParsedSubObject(listBoxVoiceServersCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim labelServerSelectionCtrl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelServerSelection()
        parser.AddParsedSubObject(labelServerSelectionCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim dropDownListServerSelectionCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListServerSelection()
        parser.AddParsedSubObject(dropDownListServerSelectionCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            "))
        Dim labelServersCtrl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelServers()
        parser.AddParsedSubObject(labelServersCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim listBoxServersCtrl As Global.TCAdmin.SDK.Web.UI.ListBox = __BuildControlListBoxServers()
        parser.AddParsedSubObject(listBoxServersCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName""></td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim checkBoxEnableTeamspeakResellingCtrl As Global.TCAdmin.SDK.Web.UI.CheckBox = __BuildControlCheckBoxEnableTeamspeakReselling()
        parser.AddParsedSubObject(checkBoxEnableTeamspeakResellingCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">" & vbCrLf & "            "))
        Dim labelTeamspeakServerSelectionCtrl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTeamspeakServerSelection()
        parser.AddParsedSubObject(labelTeamspeakServerSelectionCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim dropDownListTeamspeakServerSelectionCtrl As Global.TCAdmin.SDK.Web.UI.DropDownList = __BuildControlDropDownListTeamspeakServerSelection()
        parser.AddParsedSubObject(dropDownListTeamspeakServerSelectionCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName Top"">" & vbCrLf & "            "))
        Dim labelTeamspeakServersCtrl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelTeamspeakServers()
        parser.AddParsedSubObject(labelTeamspeakServersCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue Top"">" & vbCrLf & "            "))
        Dim listBoxTeamspeakServersCtrl As Global.TCAdmin.SDK.Web.UI.ListBox = __BuildControlListBoxTeamspeakServers()
        parser.AddParsedSubObject(listBoxTeamspeakServersCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    <tr>" & vbCrLf & "        <td class=""FieldName"">"))
        Dim labelSlotsTypeCtrl As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelSlotsType()
        parser.AddParsedSubObject(labelSlotsTypeCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "        <td class=""FieldValue"">" & vbCrLf & "            "))
        Dim radioButtonAllSharedSlotsCtrl As Global.TCAdmin.SDK.Web.UI.RadioButton = __BuildControlRadioButtonAllSharedSlots()
        parser.AddParsedSubObject(radioButtonAllSharedSlotsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim radioButtonSeparateGameVoiceSlotsCtrl As Global.TCAdmin.SDK.Web.UI.RadioButton = __BuildControlRadioButtonSeparateGameVoiceSlots()
        parser.AddParsedSubObject(radioButtonSeparateGameVoiceSlotsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        Dim radioButtonAllSeparateSlotsCtrl As Global.TCAdmin.SDK.Web.UI.RadioButton = __BuildControlRadioButtonAllSeparateSlots()
        parser.AddParsedSubObject(radioButtonAllSeparateSlotsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "    "))
        Dim trSharedSlotsCtrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRSharedSlots()
        parser.AddParsedSubObject(trSharedSlotsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim trGameSlotsCtrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRGameSlots()
        parser.AddParsedSubObject(trGameSlotsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim trVoiceSlotsCtrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRVoiceSlots()
        parser.AddParsedSubObject(trVoiceSlotsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Dim trTeamspeakSlotsCtrl As Global.System.Web.UI.HtmlControls.HtmlTableRow = __BuildControlTRTeamspeakSlots()
        parser.AddParsedSubObject(trTeamspeakSlotsCtrl)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <tr>" & vbCrLf & "        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "        </td>" & vbCrLf & "    </tr>" & vbCrLf & "</table>" & vbCrLf))
        Return panel
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal control As interface_gamehosting_usercontrols_resellerpackagedetails_ascx)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManagerProxy = __BuildControlRadAjaxManager1()
        Dim parser As Global.System.Web.UI.IParserAccessor = control
        parser.AddParsedSubObject(ajaxManager)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf))
        Dim container As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        parser.AddParsedSubObject(container)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
