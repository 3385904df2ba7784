Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports TCAdmin.SDK.Web.UI
Imports Telerik.Web.UI


Namespace ASP
Partial Public Class interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx
    Inherits Global.Web.GameHosting.TeamSpeakServerBrowser1

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabelPlayerKick() As Global.TCAdmin.SDK.Web.UI.Label
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Label()
        LabelPlayerKick = __ctrl
        __ctrl.SkinID = "Label"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LabelPlayerKick"
        __ctrl.EnableViewState = False
        __ctrl.Text = "Kick:"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLinkButtonPlayerKick() As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.LinkButton()
        LinkButtonPlayerKick = __ctrl
        __ctrl.SkinID = "LinkButton"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkButtonPlayerKick"
        __ctrl.Text = "[ Go ]"
        __ctrl.ToolTip = "Kick the player from the Teamspeak service."
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPlaceHolderPlayer() As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.PlaceHolder()
        PlaceHolderPlayer = __ctrl
        __ctrl.ID = "PlaceHolderPlayer"
        __ctrl.Visible = False
        Dim playerIdLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerLoginTimeDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerIdleTimeLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerIdleTimeDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerChannelLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerChannelDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerMessageLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerMessageTextBox As Global.TCAdmin.SDK.Web.UI.TextBox
        Dim playerMessageLinkButton As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim playerBanLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerBanTimeTextBox As Global.TCAdmin.SDK.Web.UI.NumericTextBox
        Dim playerIdDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerBanLinkButton As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim playerKickLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerKickLinkButton As Global.TCAdmin.SDK.Web.UI.LinkButton
        Dim playerNickLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerNickDisplayLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim playerDescriptionRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim playerLoginRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim playerIPRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim playerPingRow As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim playerLoginTimeLabel As Global.TCAdmin.SDK.Web.UI.Label
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6018, 407, True))
        playerIdLabel = Me.__BuildControlLabelPlayerId()
        parser.AddParsedSubObject(playerIdLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        playerIdDisplayLabel = Me.__BuildControlLabelPlayerIdDisplay()
        parser.AddParsedSubObject(playerIdDisplayLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        playerNickLabel = Me.__BuildControlLabelPlayerNick()
        parser.AddParsedSubObject(playerNickLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        playerNickDisplayLabel = Me.__BuildControlLabelPlayerNickDisplay()
        parser.AddParsedSubObject(playerNickDisplayLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            "))
        playerDescriptionRow = Me.__BuildControlTRPlayerDescription()
        parser.AddParsedSubObject(playerDescriptionRow)
        playerLoginRow = Me.__BuildControlTRPlayerLogin()
        parser.AddParsedSubObject(playerLoginRow)
        playerIPRow = Me.__BuildControlTRPlayerIP()
        parser.AddParsedSubObject(playerIPRow)
        playerPingRow = Me.__BuildControlTRPlayerPing()
        parser.AddParsedSubObject(playerPingRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        playerLoginTimeLabel = Me.__BuildControlLabelPlayerLoginTime()
        parser.AddParsedSubObject(playerLoginTimeLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        playerLoginTimeDisplayLabel = Me.__BuildControlLabelPlayerLoginTimeDisplay()
        parser.AddParsedSubObject(playerLoginTimeDisplayLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        playerIdleTimeLabel = Me.__BuildControlLabelPlayerIdleTime()
        parser.AddParsedSubObject(playerIdleTimeLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        playerIdleTimeDisplayLabel = Me.__BuildControlLabelPlayerIdleTimeDisplay()
        parser.AddParsedSubObject(playerIdleTimeDisplayLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        playerChannelLabel = Me.__BuildControlLabelPlayerChannel()
        parser.AddParsedSubObject(playerChannelLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        playerChannelDisplayLabel = Me.__BuildControlLabelPlayerChannelDisplay()
        parser.AddParsedSubObject(playerChannelDisplayLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        playerMessageLabel = Me.__BuildControlLabelPlayerMessage()
        parser.AddParsedSubObject(playerMessageLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue NoWrap"">" & vbCrLf & "                                    "))
        playerMessageTextBox = Me.__BuildControlTextBoxPlayerMessage()
        parser.AddParsedSubObject(playerMessageTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        playerMessageLinkButton = Me.__BuildControlLinkButtonPlayerMessage()
        parser.AddParsedSubObject(playerMessageLinkButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        playerBanLabel = Me.__BuildControlLabelPlayerBan()
        parser.AddParsedSubObject(playerBanLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue NoWrap"">" & vbCrLf & "                                    "))
        playerBanTimeTextBox = Me.__BuildControlNumericTextBoxPlayerBanTime()
        parser.AddParsedSubObject(playerBanTimeTextBox)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf & "                                    "))
        playerBanLinkButton = Me.__BuildControlLinkButtonPlayerBan()
        parser.AddParsedSubObject(playerBanLinkButton)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td class=""FieldName"">" & vbCrLf & "                                    "))
        playerKickLabel = Me.__BuildControlLabelPlayerKick()
        parser.AddParsedSubObject(playerKickLabel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""FieldValue"">" & vbCrLf & "                                    "))
        playerKickLinkButton = Me.__BuildControlLinkButtonPlayerKick()
        parser.AddParsedSubObject(playerKickLinkButton)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6425, 319, True))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelRight() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelRight = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelRight"
        Dim globalHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim serviceHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim serviceSettingsHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim usersHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim tokensHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim bansHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim channelsHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim channelHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim playerHolder As Global.TCAdmin.SDK.Web.UI.PlaceHolder
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        globalHolder = Me.__BuildControlPlaceHolderGlobal()
        parser.AddParsedSubObject(globalHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        serviceHolder = Me.__BuildControlPlaceHolderService()
        parser.AddParsedSubObject(serviceHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        serviceSettingsHolder = Me.__BuildControlPlaceHolderServiceSettings()
        parser.AddParsedSubObject(serviceSettingsHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        usersHolder = Me.__BuildControlPlaceHolderUsers()
        parser.AddParsedSubObject(usersHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        tokensHolder = Me.__BuildControlPlaceHolderTokens()
        parser.AddParsedSubObject(tokensHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        bansHolder = Me.__BuildControlPlaceHolderBans()
        parser.AddParsedSubObject(bansHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        channelsHolder = Me.__BuildControlPlaceHolderChannels()
        parser.AddParsedSubObject(channelsHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        channelHolder = Me.__BuildControlPlaceHolderChannel()
        parser.AddParsedSubObject(channelHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                    "))
        playerHolder = Me.__BuildControlPlaceHolderPlayer()
        parser.AddParsedSubObject(playerHolder)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadPaneRight() As Global.Telerik.Web.UI.RadPane
        Dim __ctrl As New Global.Telerik.Web.UI.RadPane()
        RadPaneRight = __ctrl
        __ctrl.SkinID = "RadPane"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadPaneRight"
        Dim rightPanel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                "))
        rightPanel = Me.__BuildControlPanelRight()
        parser.AddParsedSubObject(rightPanel)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadSplitter1() As Global.Telerik.Web.UI.RadSplitter
        Dim __ctrl As New Global.Telerik.Web.UI.RadSplitter()
        RadSplitter1 = __ctrl
        __ctrl.SkinID = "RadSplitter"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadSplitter1"
        __ctrl.BorderSize = 0
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        __ctrl.VisibleDuringInit = False
        __ctrl.PanesBorderSize = 0
        Dim leftPane As Global.Telerik.Web.UI.RadPane
        Dim splitBar As Global.Telerik.Web.UI.RadSplitBar
        Dim rightPane As Global.Telerik.Web.UI.RadPane
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        leftPane = Me.__BuildControlRadPaneLeft()
        parser.AddParsedSubObject(leftPane)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        splitBar = Me.__BuildControlRadSplitBar1()
        parser.AddParsedSubObject(splitBar)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        rightPane = Me.__BuildControlRadPaneRight()
        parser.AddParsedSubObject(rightPane)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPanelContainer() As Global.TCAdmin.SDK.Web.UI.Panel
        Dim __ctrl As New Global.TCAdmin.SDK.Web.UI.Panel()
        PanelContainer = __ctrl
        __ctrl.SkinID = "Panel"
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PanelContainer"
        __ctrl.IsHeaderContainer = True
        Dim toolBar As interface_base_usercontrols_tabtoolbar_ascx
        Dim splitter As Global.Telerik.Web.UI.RadSplitter
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div>" & vbCrLf & "        "))
        toolBar = Me.__BuildControlTabToolBar1()
        parser.AddParsedSubObject(toolBar)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    <div style=""display:block;"">" & vbCrLf & "        "))
        splitter = Me.__BuildControlRadSplitter1()
        parser.AddParsedSubObject(splitter)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As interface_gamehosting_usercontrols_teamspeakserverbrowser_ascx)
        Dim ajaxManagerProxy As Global.Telerik.Web.UI.RadAjaxManagerProxy = Me.__BuildControlRadAjaxManagerProxy1()
        Dim containerPanel As Global.TCAdmin.SDK.Web.UI.Panel
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(ajaxManagerProxy)
        containerPanel = Me.__BuildControlPanelContainer()
        parser.AddParsedSubObject(containerPanel)
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "<script type=""text/javascript"">" & vbCrLf & "   function ")
        __w.Write(Me.ClientID)
        __w.Write("Resize(){" & vbCrLf & "        TCAdmin.LayoutManager.resizeSplitter('")
        __w.Write(RadSplitter1.ClientID)
        __w.Write("');" & vbCrLf & "    }" & vbCrLf & vbCrLf & "    function browserPageInit() {" & vbCrLf & "        TCAdmin.LayoutManager.showPageLoadingCover(""body"");" & vbCrLf & "        TCAdmin.LayoutManager.addHeaderResizeScript(")
        __w.Write(Me.ClientID)
        __w.Write("Resize);" & vbCrLf & "    }" & vbCrLf & "    if(window.FullScreenMode){" & vbCrLf & "        browserPageInit();" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        parameterContainer.Controls(1).RenderControl(__w)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
    End Sub
End Class
End Namespace
