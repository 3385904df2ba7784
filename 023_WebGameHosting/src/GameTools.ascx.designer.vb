Option Strict On
Option Explicit On

Imports Web.GameHosting
Namespace Global.ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class interface_gamehosting_usercontrols_gametools_ascx
    Inherits Global.Web.GameHosting.GameTools1

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/Interface/GameHosting/UserControls/GameTools.ascx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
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
    Protected Shadows ReadOnly Property ApplicationInstance() As global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, global_asax)
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabTools() As Global.Telerik.Web.UI.RadTab
        Dim tab As New Global.Telerik.Web.UI.RadTab()
        TabTools = tab
        tab.ApplyStyleSheetSkin(Me.Page)
        tab.Text = "Game Tools"
        tab.PageViewID = "PageViewTools"
        CType(tab, Global.System.Web.UI.IAttributeAccessor).SetAttribute("ID", "TabTools")
        tab.Visible = False
        Return tab
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim tab As Global.Telerik.Web.UI.RadTab = __BuildControlTabTools()
        __ctrl.Add(tab)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStripTools() As Global.Telerik.Web.UI.RadTabStrip
        Dim strip As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStripTools = strip
        strip.SkinID = "RadTabStrip"
        strip.ApplyStyleSheetSkin(Me.Page)
        strip.ID = "RadTabStripTools"
        strip.MultiPageID = "RadMultiPageTools"
        strip.SelectedIndex = 0
        __BuildControl__control2(strip.Tabs)
        Return strip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlTabToolBar1() As interface_base_usercontrols_tabtoolbar_ascx
        Dim toolBar As New interface_base_usercontrols_tabtoolbar_ascx()
        TabToolBar1 = toolBar
        toolBar.InitializeAsUserControl(Me.Page)
        toolBar.ID = "TabToolBar1"
        Return toolBar
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelSchedule() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelSchedule = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelSchedule"
        label.EnableViewState = False
        label.Text = "Execute:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonExecuteNow() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim radio As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonExecuteNow = radio
        radio.SkinID = "RadioButton"
        radio.ApplyStyleSheetSkin(Me.Page)
        radio.ID = "RadioButtonExecuteNow"
        radio.Checked = True
        radio.GroupName = "CreateSchedule"
        radio.Text = "Now"
        radio.AutoPostBack = True
        Return radio
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadioButtonExecuteTime() As Global.TCAdmin.SDK.Web.UI.RadioButton
        Dim radio As New Global.TCAdmin.SDK.Web.UI.RadioButton()
        RadioButtonExecuteTime = radio
        radio.SkinID = "RadioButton"
        radio.ApplyStyleSheetSkin(Me.Page)
        radio.ID = "RadioButtonExecuteTime"
        radio.GroupName = "CreateSchedule"
        radio.Text = "At the specified time"
        radio.AutoPostBack = True
        Return radio
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelExecuteTime() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelExecuteTime = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelExecuteTime"
        label.EnableViewState = False
        label.Text = "Execute Time:"
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldName")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim label As Global.TCAdmin.SDK.Web.UI.Label = __BuildControlLabelExecuteTime()
        parser.AddParsedSubObject(label)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDateTimeExecuteTime() As interface_base_usercontrols_objectselection_datetime_ascx
        Dim picker As New interface_base_usercontrols_objectselection_datetime_ascx()
        DateTimeExecuteTime = picker
        picker.InitializeAsUserControl(Me.Page)
        picker.ID = "DateTimeExecuteTime"
        Return picker
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "FieldValue")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim picker As interface_base_usercontrols_objectselection_datetime_ascx = __BuildControlDateTimeExecuteTime()
        parser.AddParsedSubObject(picker)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim nameCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control4()
        __ctrl.Add(nameCell)
        Dim valueCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control5()
        __ctrl.Add(valueCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlTRExecuteTime() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        TRExecuteTime = row
        row.ID = "TRExecuteTime"
        row.Visible = False
        __BuildControl__control3(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabelTool() As Global.TCAdmin.SDK.Web.UI.Label
        Dim label As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelTool = label
        label.SkinID = "Label"
        label.ApplyStyleSheetSkin(Me.Page)
        label.ID = "LabelTool"
        label.Text = "Tool:"
        label.EnableViewState = False
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = ""
        item.Value = ""
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Batch update"
        item.Value = "2"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Batch create"
        item.Value = "3"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Batch delete"
        item.Value = "5"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Batch mod install"
        item.Value = "8"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Create Steam update file"
        item.Value = "6"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Steam game downloader"
        item.Value = "7"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Stop/start/restart services"
        item.Value = "1"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Text = "Verify/repair game accounts"
        item.Value = "4"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control6(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(__BuildControl__control7())
        __ctrl.Add(__BuildControl__control8())
        __ctrl.Add(__BuildControl__control9())
        __ctrl.Add(__BuildControl__control10())
        __ctrl.Add(__BuildControl__control11())
        __ctrl.Add(__BuildControl__control12())
        __ctrl.Add(__BuildControl__control13())
        __ctrl.Add(__BuildControl__control14())
        __ctrl.Add(__BuildControl__control15())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlDropDownListTool() As Global.TCAdmin.SDK.Web.UI.DropDownList
        Dim list As New Global.TCAdmin.SDK.Web.UI.DropDownList()
        DropDownListTool = list
        list.SkinID = "DropDownList"
        list.ApplyStyleSheetSkin(Me.Page)
        list.ID = "DropDownListTool"
        list.AutoPostBack = True
        __BuildControl__control6(list.Items)
        Return list
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderDynamic() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderDynamic = holder
        holder.ID = "PlaceHolderDynamic"
        holder.EnableViewState = False
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProcessRestartServices1() As interface_gamehosting_usercontrols_processrestartservices_ascx
        Dim process As New interface_gamehosting_usercontrols_processrestartservices_ascx()
        ProcessRestartServices1 = process
        process.InitializeAsUserControl(Me.Page)
        process.ID = "ProcessRestartServices1"
        Return process
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder1() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolder1 = holder
        holder.ID = "PlaceHolder1"
        holder.Visible = False
        Dim process As interface_gamehosting_usercontrols_processrestartservices_ascx = __BuildControlProcessRestartServices1()
        Dim parser As Global.System.Web.UI.IParserAccessor = holder
        parser.AddParsedSubObject(process)
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProcessBatchUpdate1() As interface_gamehosting_usercontrols_processbatchupdate_ascx
        Dim process As New interface_gamehosting_usercontrols_processbatchupdate_ascx()
        ProcessBatchUpdate1 = process
        process.InitializeAsUserControl(Me.Page)
        process.ID = "ProcessBatchUpdate1"
        Return process
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder2() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolder2 = holder
        holder.ID = "PlaceHolder2"
        holder.Visible = False
        Dim process As interface_gamehosting_usercontrols_processbatchupdate_ascx = __BuildControlProcessBatchUpdate1()
        Dim parser As Global.System.Web.UI.IParserAccessor = holder
        parser.AddParsedSubObject(process)
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProcessBatchCreate1() As interface_gamehosting_usercontrols_processbatchcreate_ascx
        Dim process As New interface_gamehosting_usercontrols_processbatchcreate_ascx()
        ProcessBatchCreate1 = process
        process.InitializeAsUserControl(Me.Page)
        process.ID = "ProcessBatchCreate1"
        Return process
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder3() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolder3 = holder
        holder.ID = "PlaceHolder3"
        holder.Visible = False
        Dim process As interface_gamehosting_usercontrols_processbatchcreate_ascx = __BuildControlProcessBatchCreate1()
        Dim parser As Global.System.Web.UI.IParserAccessor = holder
        parser.AddParsedSubObject(process)
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProcessBatchDelete1() As interface_gamehosting_usercontrols_processbatchdelete_ascx
        Dim process As New interface_gamehosting_usercontrols_processbatchdelete_ascx()
        ProcessBatchDelete1 = process
        process.InitializeAsUserControl(Me.Page)
        process.ID = "ProcessBatchDelete1"
        Return process
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder5() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolder5 = holder
        holder.ID = "PlaceHolder5"
        holder.Visible = False
        Dim process As interface_gamehosting_usercontrols_processbatchdelete_ascx = __BuildControlProcessBatchDelete1()
        Dim parser As Global.System.Web.UI.IParserAccessor = holder
        parser.AddParsedSubObject(process)
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProcessBatchSteamUpdate1() As interface_gamehosting_usercontrols_processbatchsteamupdate_ascx
        Dim process As New interface_gamehosting_usercontrols_processbatchsteamupdate_ascx()
        ProcessBatchSteamUpdate1 = process
        process.InitializeAsUserControl(Me.Page)
        process.ID = "ProcessBatchSteamUpdate1"
        Return process
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder6() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolder6 = holder
        holder.ID = "PlaceHolder6"
        holder.Visible = False
        Dim process As interface_gamehosting_usercontrols_processbatchsteamupdate_ascx = __BuildControlProcessBatchSteamUpdate1()
        Dim parser As Global.System.Web.UI.IParserAccessor = holder
        parser.AddParsedSubObject(process)
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProcessSteamGameDownloader1() As interface_gamehosting_usercontrols_processsteamgamedownloader_ascx
        Dim process As New interface_gamehosting_usercontrols_processsteamgamedownloader_ascx()
        ProcessSteamGameDownloader1 = process
        process.InitializeAsUserControl(Me.Page)
        process.ID = "ProcessSteamGameDownloader1"
        Return process
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder7() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolder7 = holder
        holder.ID = "PlaceHolder7"
        holder.Visible = False
        Dim process As interface_gamehosting_usercontrols_processsteamgamedownloader_ascx = __BuildControlProcessSteamGameDownloader1()
        Dim parser As Global.System.Web.UI.IParserAccessor = holder
        parser.AddParsedSubObject(process)
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlProcessBatchModInstall1() As interface_gamehosting_usercontrols_processbatchmodinstall_ascx
        Dim process As New interface_gamehosting_usercontrols_processbatchmodinstall_ascx()
        ProcessBatchModInstall1 = process
        process.InitializeAsUserControl(Me.Page)
        process.ID = "ProcessBatchModInstall1"
        Return process
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolder8() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim holder As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolder8 = holder
        holder.ID = "PlaceHolder8"
        holder.Visible = False
        Dim process As interface_gamehosting_usercontrols_processbatchmodinstall_ascx = __BuildControlProcessBatchModInstall1()
        Dim parser As Global.System.Web.UI.IParserAccessor = holder
        parser.AddParsedSubObject(process)
        Return holder
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelToolsContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelToolsContainer = panel
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelToolsContainer"
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 343, True))
        parser.AddParsedSubObject(__BuildControlLabelSchedule())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlRadioButtonExecuteNow())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlRadioButtonExecuteTime())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    "))
        parser.AddParsedSubObject(__BuildControlTRExecuteTime())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""FieldName"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlLabelTool())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td class=""FieldValue"">" & vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlDropDownListTool())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolderDynamic())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolder1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolder2())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolder3())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolder5())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolder6())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolder7())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlPlaceHolder8())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <tr>" & vbCrLf & "                        <td class=""TCAdmin_VerticalSpacer"" colspan=""2"">" & vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPageViewTools() As Global.Telerik.Web.UI.RadPageView
        Dim view As New Global.Telerik.Web.UI.RadPageView()
        PageViewTools = view
        view.SkinID = "RadPageView"
        view.ApplyStyleSheetSkin(Me.Page)
        view.ID = "PageViewTools"
        view.Selected = True
        Dim parser As Global.System.Web.UI.IParserAccessor = view
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlPanelToolsContainer())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return view
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPageTools() As Global.Telerik.Web.UI.RadMultiPage
        Dim multiPage As New Global.Telerik.Web.UI.RadMultiPage()
        RadMultiPageTools = multiPage
        multiPage.SkinID = "RadMultiPage"
        multiPage.ApplyStyleSheetSkin(Me.Page)
        multiPage.ID = "RadMultiPageTools"
        multiPage.SelectedIndex = 0
        Dim parser As Global.System.Web.UI.IParserAccessor = multiPage
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlPageViewTools())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiPage
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim panel As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = panel
        panel.SkinID = "Panel"
        panel.ApplyStyleSheetSkin(Me.Page)
        panel.ID = "PanelContainer"
        panel.IsHeaderContainer = True
        Dim parser As Global.System.Web.UI.IParserAccessor = panel
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<div>" & vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlRadTabStripTools())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(__BuildControlTabToolBar1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf & "<div style=""display:block;"">" & vbCrLf))
        parser.AddParsedSubObject(__BuildControlRadMultiPageTools())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</div>" & vbCrLf))
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_gametools_ascx)
        Dim panel As Global.TCAdmin.SDK.Web.UI.Panel = __BuildControlPanelContainer()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
    End Sub
End Class
End Namespace
