Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class interface_gamehosting_usercontrols_userpackagesummary_ascx
    Inherits Global.Web.GameHosting.UserPackageSummary

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/UserPackageSummary.ascx"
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
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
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
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSharedSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSharedSlots = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSharedSlots"
        label.EnableViewState = False
        label.Text = "Slots:"
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelSharedSlots()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlProgressBarSharedSlots() As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx = New interface_base_usercontrols_progress_textprogressbar_ascx()
        Me.ProgressBarSharedSlots = progressBar
        progressBar.InitializeAsUserControl(Me.Page)
        progressBar.ID = "ProgressBarSharedSlots"
        Return progressBar
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSharedSlotsDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSharedSlotsDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSharedSlotsDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                    <td>"))
        progressBar = Me.__BuildControlProgressBarSharedSlots()
        parser.AddParsedSubObject(progressBar)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                    <td>&nbsp;"))
        label = Me.__BuildControlLabelSharedSlotsDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                </table>" & vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control2(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControl__control3()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControl__control4()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTRSharedSlots() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.TRSharedSlots = row
        row.ID = "TRSharedSlots"
        Me.__BuildControl__control2(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolderSharedSlots() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderSharedSlots = placeHolder
        placeHolder.ID = "PlaceHolderSharedSlots"
        placeHolder.Visible = False
        Dim row As HtmlTableRow = Me.__BuildControlTRSharedSlots()
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(row)
        Return placeHolder
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSeparateSlotsGameSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSeparateSlotsGameSlots = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSeparateSlotsGameSlots"
        label.EnableViewState = False
        label.Text = "Game Slots:"
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelSeparateSlotsGameSlots()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTextProgressBarSeparateSlotsGameSlots() As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx = New interface_base_usercontrols_progress_textprogressbar_ascx()
        Me.TextProgressBarSeparateSlotsGameSlots = progressBar
        progressBar.InitializeAsUserControl(Me.Page)
        progressBar.ID = "TextProgressBarSeparateSlotsGameSlots"
        Return progressBar
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSeparateSlotsGameSlotsDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSeparateSlotsGameSlotsDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSeparateSlotsGameSlotsDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                <td>"))
        progressBar = Me.__BuildControlTextProgressBarSeparateSlotsGameSlots()
        parser.AddParsedSubObject(progressBar)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td>&nbsp;"))
        label = Me.__BuildControlLabelSeparateSlotsGameSlotsDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control5(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControl__control6()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControl__control7()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTRSeparateSlotsGameSlots() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.TRSeparateSlotsGameSlots = row
        row.ID = "TRSeparateSlotsGameSlots"
        Me.__BuildControl__control5(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSeparateSlotsVoiceSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSeparateSlotsVoiceSlots = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSeparateSlotsVoiceSlots"
        label.EnableViewState = False
        label.Text = "Voice Slots:"
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelSeparateSlotsVoiceSlots()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTextProgressBarSeparateSlotsVoiceSlots() As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx = New interface_base_usercontrols_progress_textprogressbar_ascx()
        Me.TextProgressBarSeparateSlotsVoiceSlots = progressBar
        progressBar.InitializeAsUserControl(Me.Page)
        progressBar.ID = "TextProgressBarSeparateSlotsVoiceSlots"
        Return progressBar
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelSeparateSlotsVoiceSlotsDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelSeparateSlotsVoiceSlotsDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSeparateSlotsVoiceSlotsDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                <td>"))
        progressBar = Me.__BuildControlTextProgressBarSeparateSlotsVoiceSlots()
        parser.AddParsedSubObject(progressBar)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td>&nbsp;"))
        label = Me.__BuildControlLabelSeparateSlotsVoiceSlotsDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control8(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControl__control9()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControl__control10()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTRSeparateSlotsVoiceSlots() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.TRSeparateSlotsVoiceSlots = row
        row.ID = "TRSeparateSlotsVoiceSlots"
        Me.__BuildControl__control8(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolderSeparateGameVoiceSlots() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderSeparateGameVoiceSlots = placeHolder
        placeHolder.ID = "PlaceHolderSeparateGameVoiceSlots"
        placeHolder.Visible = False
        Dim gameRow As HtmlTableRow = Me.__BuildControlTRSeparateSlotsGameSlots()
        Dim voiceRow As HtmlTableRow
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(gameRow)
        voiceRow = Me.__BuildControlTRSeparateSlotsVoiceSlots()
        parser.AddParsedSubObject(voiceRow)
        Return placeHolder
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelAllSeparateSlotsGameSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllSeparateSlotsGameSlots = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAllSeparateSlotsGameSlots"
        label.EnableViewState = False
        label.Text = "Game Slots:"
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelAllSeparateSlotsGameSlots()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTextProgressBarAllSeparateSlotsGameSlots() As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx = New interface_base_usercontrols_progress_textprogressbar_ascx()
        Me.TextProgressBarAllSeparateSlotsGameSlots = progressBar
        progressBar.InitializeAsUserControl(Me.Page)
        progressBar.ID = "TextProgressBarAllSeparateSlotsGameSlots"
        Return progressBar
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelAllSeparateSlotsGameSlotsDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllSeparateSlotsGameSlotsDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAllSeparateSlotsGameSlotsDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                <td>"))
        progressBar = Me.__BuildControlTextProgressBarAllSeparateSlotsGameSlots()
        parser.AddParsedSubObject(progressBar)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td>&nbsp;"))
        label = Me.__BuildControlLabelAllSeparateSlotsGameSlotsDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control11(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControl__control12()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControl__control13()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTRAllSeparateSlotsGameSlots() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.TRAllSeparateSlotsGameSlots = row
        row.ID = "TRAllSeparateSlotsGameSlots"
        Me.__BuildControl__control11(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelAllSeparateSlotsVoiceSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllSeparateSlotsVoiceSlots = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAllSeparateSlotsVoiceSlots"
        label.EnableViewState = False
        label.Text = "Voice Slots:"
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control15() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelAllSeparateSlotsVoiceSlots()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTextProgressBarAllSeparateSlotsVoiceSlots() As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx = New interface_base_usercontrols_progress_textprogressbar_ascx()
        Me.TextProgressBarAllSeparateSlotsVoiceSlots = progressBar
        progressBar.InitializeAsUserControl(Me.Page)
        progressBar.ID = "TextProgressBarAllSeparateSlotsVoiceSlots"
        Return progressBar
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelAllSeparateSlotsVoiceSlotsDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllSeparateSlotsVoiceSlotsDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAllSeparateSlotsVoiceSlotsDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control16() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                <td>"))
        progressBar = Me.__BuildControlTextProgressBarAllSeparateSlotsVoiceSlots()
        parser.AddParsedSubObject(progressBar)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td>&nbsp;"))
        label = Me.__BuildControlLabelAllSeparateSlotsVoiceSlotsDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control14(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControl__control15()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControl__control16()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTRAllSeparateSlotsVoiceSlots() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.TRAllSeparateSlotsVoiceSlots = row
        row.ID = "TRAllSeparateSlotsVoiceSlots"
        Me.__BuildControl__control14(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelAllSeparateSlotsTeamSpeakSlots() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllSeparateSlotsTeamSpeakSlots = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAllSeparateSlotsTeamSpeakSlots"
        label.EnableViewState = False
        label.Text = "Teamspeak Slots:"
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        label = Me.__BuildControlLabelAllSeparateSlotsTeamSpeakSlots()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTextProgressBarAllSeparateSlotsTeamSpeakSlots() As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx = New interface_base_usercontrols_progress_textprogressbar_ascx()
        Me.TextProgressBarAllSeparateSlotsTeamSpeakSlots = progressBar
        progressBar.InitializeAsUserControl(Me.Page)
        progressBar.ID = "TextProgressBarAllSeparateSlotsTeamSpeakSlots"
        Return progressBar
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlLabelAllSeparateSlotsTeamSpeakSlotsDisplay() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = New Global.TCAdmin.SDK.Web.UI.Label()
        Me.LabelAllSeparateSlotsTeamSpeakSlotsDisplay = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelAllSeparateSlotsTeamSpeakSlotsDisplay"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim progressBar As interface_base_usercontrols_progress_textprogressbar_ascx
        Dim label As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                <td>"))
        progressBar = Me.__BuildControlTextProgressBarAllSeparateSlotsTeamSpeakSlots()
        parser.AddParsedSubObject(progressBar)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                <td>&nbsp;"))
        label = Me.__BuildControlLabelAllSeparateSlotsTeamSpeakSlotsDisplay()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return cell
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control17(ByVal cells As HtmlTableCellCollection)
        Dim nameCell As HtmlTableCell = Me.__BuildControl__control18()
        cells.Add(nameCell)
        Dim valueCell As HtmlTableCell = Me.__BuildControl__control19()
        cells.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()> _
    Private Function __BuildControlTRAllSeparateSlotsTeamSpeakSlots() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.TRAllSeparateSlotsTeamSpeakSlots = row
        row.ID = "TRAllSeparateSlotsTeamSpeakSlots"
        Me.__BuildControl__control17(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()> _
    Private Function __BuildControlPlaceHolderAllSeparateSlots() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim placeHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        Me.PlaceHolderAllSeparateSlots = placeHolder
        placeHolder.ID = "PlaceHolderAllSeparateSlots"
        placeHolder.Visible = False
        Dim gameRow As HtmlTableRow = Me.__BuildControlTRAllSeparateSlotsGameSlots()
        Dim voiceRow As HtmlTableRow
        Dim teamSpeakRow As HtmlTableRow
        Dim parser As IParserAccessor = placeHolder
        parser.AddParsedSubObject(gameRow)
        voiceRow = Me.__BuildControlTRAllSeparateSlotsVoiceSlots()
        parser.AddParsedSubObject(voiceRow)
        teamSpeakRow = Me.__BuildControlTRAllSeparateSlotsTeamSpeakSlots()
        parser.AddParsedSubObject(teamSpeakRow)
        Return placeHolder
    End Function

    <DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal ctrl As interface_gamehosting_usercontrols_userpackagesummary_ascx)
        Dim sharedPlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder = Me.__BuildControlPlaceHolderSharedSlots()
        Dim separatePlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim allSeparatePlaceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(sharedPlaceHolder)
        separatePlaceHolder = Me.__BuildControlPlaceHolderSeparateGameVoiceSlots()
        parser.AddParsedSubObject(separatePlaceHolder)
        allSeparatePlaceHolder = Me.__BuildControlPlaceHolderAllSeparateSlots()
        parser.AddParsedSubObject(allSeparatePlaceHolder)
        ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf)
        parameterContainer.Controls(1).RenderControl(writer)
        writer.Write(vbCrLf)
        parameterContainer.Controls(2).RenderControl(writer)
        writer.Write(vbCrLf)
    End Sub

    <DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
